Partial Class registrationnewerp
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtchddno = New System.Windows.Forms.TextBox()
        Me.cmbbank = New System.Windows.Forms.ComboBox()
        Me.txtotherpay = New System.Windows.Forms.TextBox()
        Me.txtcashpay = New System.Windows.Forms.TextBox()
        Me.txtregnoextra = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtpaidfee = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtbarcode = New System.Windows.Forms.TextBox()
        Me.txtremarks = New System.Windows.Forms.RichTextBox()
        Me.txtviewfee = New System.Windows.Forms.TextBox()
        Me.cmbpatienttype = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.cmbformatname = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.grouppatientprevies = New System.Windows.Forms.GroupBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.cmbregprevies = New System.Windows.Forms.ComboBox()
        Me.DataGridView1registrationrpt = New System.Windows.Forms.DataGridView()
        Me.cmbrefby = New System.Windows.Forms.TextBox()
        Me.RadioButton1ref = New System.Windows.Forms.RadioButton()
        Me.RadioButton2con = New System.Windows.Forms.RadioButton()
        Me.RadioButton3dia = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.cmbbarcodeserach = New System.Windows.Forms.ComboBox()
        Me.lblusermake = New System.Windows.Forms.Label()
        Me.txttimeedit = New System.Windows.Forms.TextBox()
        Me.txtregnodublicate = New System.Windows.Forms.TextBox()
        Me.txtrecno = New System.Windows.Forms.TextBox()
        Me.chkautoregno = New System.Windows.Forms.CheckBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.picture1photo = New System.Windows.Forms.PictureBox()
        Me.chkdefultpicture = New System.Windows.Forms.CheckBox()
        Me.DateTimePicker1validupto = New System.Windows.Forms.DateTimePicker()
        Me.txtmonth = New System.Windows.Forms.TextBox()
        Me.txtdays = New System.Windows.Forms.TextBox()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DateTimePicker4edittime = New System.Windows.Forms.DateTimePicker()
        Me.txtlefteye = New System.Windows.Forms.TextBox()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.txtrighteye = New System.Windows.Forms.TextBox()
        Me.txtno = New System.Windows.Forms.TextBox()
        Me.txtbillno = New System.Windows.Forms.TextBox()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.cmbcountryname = New System.Windows.Forms.ComboBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.cmbtitle = New System.Windows.Forms.ComboBox()
        Me.cmbmarotalstatus = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtstate = New System.Windows.Forms.ComboBox()
        Me.txtcity = New System.Windows.Forms.ComboBox()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.txtaddress2 = New System.Windows.Forms.TextBox()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtnameofrelation = New System.Windows.Forms.TextBox()
        Me.cmbselectrelation = New System.Windows.Forms.ComboBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.cmbcatogryofpatient = New System.Windows.Forms.ComboBox()
        Me.cmbondnewgroup = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.datetimetxtdateofbirth = New System.Windows.Forms.DateTimePicker()
        Me.txtprbpm = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.txtspo2 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtyearmode = New System.Windows.Forms.ComboBox()
        Me.txtyear = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtweight = New System.Windows.Forms.TextBox()
        Me.cmboccupation = New System.Windows.Forms.ComboBox()
        Me.txtheight = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cmbconsltantby = New System.Windows.Forms.TextBox()
        Me.cmbdiagnosis = New System.Windows.Forms.TextBox()
        Me.txtrefroomno = New System.Windows.Forms.TextBox()
        Me.txtdisper = New System.Windows.Forms.TextBox()
        Me.txtdiscountamt = New System.Windows.Forms.TextBox()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.txtduesamt = New System.Windows.Forms.TextBox()
        Me.grouppatientprevies.SuspendLayout()
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture1photo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtchddno
        '
        Me.txtchddno.Location = New System.Drawing.Point(10, 8)
        Me.txtchddno.Name = "txtchddno"
        Me.txtchddno.Size = New System.Drawing.Size(160, 20)
        Me.txtchddno.TabIndex = 0
        '
        'cmbbank
        '
        Me.cmbbank.FormattingEnabled = True
        Me.cmbbank.Location = New System.Drawing.Point(180, 8)
        Me.cmbbank.Name = "cmbbank"
        Me.cmbbank.Size = New System.Drawing.Size(160, 21)
        Me.cmbbank.TabIndex = 1
        '
        'txtotherpay
        '
        Me.txtotherpay.Location = New System.Drawing.Point(350, 8)
        Me.txtotherpay.Name = "txtotherpay"
        Me.txtotherpay.Size = New System.Drawing.Size(160, 20)
        Me.txtotherpay.TabIndex = 2
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(520, 8)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(160, 20)
        Me.txtcashpay.TabIndex = 3
        '
        'txtregnoextra
        '
        Me.txtregnoextra.Location = New System.Drawing.Point(690, 8)
        Me.txtregnoextra.Name = "txtregnoextra"
        Me.txtregnoextra.Size = New System.Drawing.Size(160, 20)
        Me.txtregnoextra.TabIndex = 4
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(860, 8)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(160, 20)
        Me.Label35.TabIndex = 5
        Me.Label35.Text = "Label35"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(10, 38)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(160, 20)
        Me.Label27.TabIndex = 6
        Me.Label27.Text = "Label27"
        '
        'txtpaidfee
        '
        Me.txtpaidfee.Location = New System.Drawing.Point(180, 38)
        Me.txtpaidfee.Name = "txtpaidfee"
        Me.txtpaidfee.Size = New System.Drawing.Size(160, 20)
        Me.txtpaidfee.TabIndex = 7
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(350, 38)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(160, 20)
        Me.Label28.TabIndex = 8
        Me.Label28.Text = "Label28"
        '
        'txtbarcode
        '
        Me.txtbarcode.Location = New System.Drawing.Point(520, 38)
        Me.txtbarcode.Name = "txtbarcode"
        Me.txtbarcode.Size = New System.Drawing.Size(160, 20)
        Me.txtbarcode.TabIndex = 9
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(10, 528)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(330, 90)
        Me.txtremarks.TabIndex = 10
        '
        'txtviewfee
        '
        Me.txtviewfee.Location = New System.Drawing.Point(690, 38)
        Me.txtviewfee.Name = "txtviewfee"
        Me.txtviewfee.Size = New System.Drawing.Size(160, 20)
        Me.txtviewfee.TabIndex = 11
        '
        'cmbpatienttype
        '
        Me.cmbpatienttype.FormattingEnabled = True
        Me.cmbpatienttype.Location = New System.Drawing.Point(860, 38)
        Me.cmbpatienttype.Name = "cmbpatienttype"
        Me.cmbpatienttype.Size = New System.Drawing.Size(160, 21)
        Me.cmbpatienttype.TabIndex = 12
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(10, 68)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(160, 20)
        Me.Label31.TabIndex = 13
        Me.Label31.Text = "Label31"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(180, 68)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(160, 20)
        Me.Label32.TabIndex = 14
        Me.Label32.Text = "Label32"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 68)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(520, 68)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 16
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(690, 68)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 17
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'cmbformatname
        '
        Me.cmbformatname.FormattingEnabled = True
        Me.cmbformatname.Location = New System.Drawing.Point(860, 68)
        Me.cmbformatname.Name = "cmbformatname"
        Me.cmbformatname.Size = New System.Drawing.Size(160, 21)
        Me.cmbformatname.TabIndex = 18
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(10, 98)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(160, 20)
        Me.Label30.TabIndex = 19
        Me.Label30.Text = "Label30"
        '
        'grouppatientprevies
        '
        Me.grouppatientprevies.Location = New System.Drawing.Point(350, 528)
        Me.grouppatientprevies.Name = "grouppatientprevies"
        Me.grouppatientprevies.Size = New System.Drawing.Size(330, 90)
        Me.grouppatientprevies.TabIndex = 20
        Me.grouppatientprevies.Text = "grouppatientprevies"
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(180, 98)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(160, 20)
        Me.Label73.TabIndex = 21
        Me.Label73.Text = "Label73"
        '
        'cmbregprevies
        '
        Me.cmbregprevies.FormattingEnabled = True
        Me.cmbregprevies.Location = New System.Drawing.Point(350, 98)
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
        Me.DataGridView1registrationrpt.Location = New System.Drawing.Point(10, 628)
        Me.DataGridView1registrationrpt.Name = "DataGridView1registrationrpt"
        Me.DataGridView1registrationrpt.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1registrationrpt.TabIndex = 23
        '
        'cmbrefby
        '
        Me.cmbrefby.Location = New System.Drawing.Point(520, 98)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(160, 20)
        Me.cmbrefby.TabIndex = 24
        '
        'RadioButton1ref
        '
        Me.RadioButton1ref.Location = New System.Drawing.Point(690, 98)
        Me.RadioButton1ref.Name = "RadioButton1ref"
        Me.RadioButton1ref.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton1ref.TabIndex = 25
        Me.RadioButton1ref.Text = "RadioButton1ref"
        Me.RadioButton1ref.UseVisualStyleBackColor = True
        '
        'RadioButton2con
        '
        Me.RadioButton2con.Location = New System.Drawing.Point(860, 98)
        Me.RadioButton2con.Name = "RadioButton2con"
        Me.RadioButton2con.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton2con.TabIndex = 26
        Me.RadioButton2con.Text = "RadioButton2con"
        Me.RadioButton2con.UseVisualStyleBackColor = True
        '
        'RadioButton3dia
        '
        Me.RadioButton3dia.Location = New System.Drawing.Point(10, 128)
        Me.RadioButton3dia.Name = "RadioButton3dia"
        Me.RadioButton3dia.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton3dia.TabIndex = 27
        Me.RadioButton3dia.Text = "RadioButton3dia"
        Me.RadioButton3dia.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(180, 128)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton5.TabIndex = 28
        Me.RadioButton5.Text = "RadioButton5"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'cmbbarcodeserach
        '
        Me.cmbbarcodeserach.FormattingEnabled = True
        Me.cmbbarcodeserach.Location = New System.Drawing.Point(350, 128)
        Me.cmbbarcodeserach.Name = "cmbbarcodeserach"
        Me.cmbbarcodeserach.Size = New System.Drawing.Size(160, 21)
        Me.cmbbarcodeserach.TabIndex = 29
        '
        'lblusermake
        '
        Me.lblusermake.Location = New System.Drawing.Point(520, 128)
        Me.lblusermake.Name = "lblusermake"
        Me.lblusermake.Size = New System.Drawing.Size(160, 20)
        Me.lblusermake.TabIndex = 30
        Me.lblusermake.Text = "Usermake"
        '
        'txttimeedit
        '
        Me.txttimeedit.Location = New System.Drawing.Point(690, 128)
        Me.txttimeedit.Name = "txttimeedit"
        Me.txttimeedit.Size = New System.Drawing.Size(160, 20)
        Me.txttimeedit.TabIndex = 31
        '
        'txtregnodublicate
        '
        Me.txtregnodublicate.Location = New System.Drawing.Point(860, 128)
        Me.txtregnodublicate.Name = "txtregnodublicate"
        Me.txtregnodublicate.Size = New System.Drawing.Size(160, 20)
        Me.txtregnodublicate.TabIndex = 32
        '
        'txtrecno
        '
        Me.txtrecno.Location = New System.Drawing.Point(10, 158)
        Me.txtrecno.Name = "txtrecno"
        Me.txtrecno.Size = New System.Drawing.Size(160, 20)
        Me.txtrecno.TabIndex = 33
        '
        'chkautoregno
        '
        Me.chkautoregno.Location = New System.Drawing.Point(180, 158)
        Me.chkautoregno.Name = "chkautoregno"
        Me.chkautoregno.Size = New System.Drawing.Size(160, 20)
        Me.chkautoregno.TabIndex = 34
        Me.chkautoregno.Text = "Autoregno"
        Me.chkautoregno.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(350, 158)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(160, 25)
        Me.Button10.TabIndex = 35
        Me.Button10.Text = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'picture1photo
        '
        Me.picture1photo.Location = New System.Drawing.Point(520, 628)
        Me.picture1photo.Name = "picture1photo"
        Me.picture1photo.Size = New System.Drawing.Size(160, 120)
        Me.picture1photo.TabIndex = 36
        '
        'chkdefultpicture
        '
        Me.chkdefultpicture.Location = New System.Drawing.Point(520, 158)
        Me.chkdefultpicture.Name = "chkdefultpicture"
        Me.chkdefultpicture.Size = New System.Drawing.Size(160, 20)
        Me.chkdefultpicture.TabIndex = 37
        Me.chkdefultpicture.Text = "Defultpicture"
        Me.chkdefultpicture.UseVisualStyleBackColor = True
        '
        'DateTimePicker1validupto
        '
        Me.DateTimePicker1validupto.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1validupto.Location = New System.Drawing.Point(690, 158)
        Me.DateTimePicker1validupto.Name = "DateTimePicker1validupto"
        Me.DateTimePicker1validupto.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1validupto.TabIndex = 38
        '
        'txtmonth
        '
        Me.txtmonth.Location = New System.Drawing.Point(860, 158)
        Me.txtmonth.Name = "txtmonth"
        Me.txtmonth.Size = New System.Drawing.Size(160, 20)
        Me.txtmonth.TabIndex = 39
        '
        'txtdays
        '
        Me.txtdays.Location = New System.Drawing.Point(10, 188)
        Me.txtdays.Name = "txtdays"
        Me.txtdays.Size = New System.Drawing.Size(160, 20)
        Me.txtdays.TabIndex = 40
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column29, Me.Column31, Me.Column30})
        Me.DataGridView3.Location = New System.Drawing.Point(10, 818)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView3.TabIndex = 41
        '
        'DateTimePicker4edittime
        '
        Me.DateTimePicker4edittime.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker4edittime.Location = New System.Drawing.Point(180, 188)
        Me.DateTimePicker4edittime.Name = "DateTimePicker4edittime"
        Me.DateTimePicker4edittime.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker4edittime.TabIndex = 42
        '
        'txtlefteye
        '
        Me.txtlefteye.Location = New System.Drawing.Point(350, 188)
        Me.txtlefteye.Name = "txtlefteye"
        Me.txtlefteye.Size = New System.Drawing.Size(160, 20)
        Me.txtlefteye.TabIndex = 43
        '
        'Label141
        '
        Me.Label141.Location = New System.Drawing.Point(520, 188)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(160, 20)
        Me.Label141.TabIndex = 44
        Me.Label141.Text = "Label141"
        '
        'txtrighteye
        '
        Me.txtrighteye.Location = New System.Drawing.Point(690, 188)
        Me.txtrighteye.Name = "txtrighteye"
        Me.txtrighteye.Size = New System.Drawing.Size(160, 20)
        Me.txtrighteye.TabIndex = 45
        '
        'txtno
        '
        Me.txtno.Location = New System.Drawing.Point(860, 188)
        Me.txtno.Name = "txtno"
        Me.txtno.Size = New System.Drawing.Size(160, 20)
        Me.txtno.TabIndex = 46
        '
        'txtbillno
        '
        Me.txtbillno.Location = New System.Drawing.Point(10, 218)
        Me.txtbillno.Name = "txtbillno"
        Me.txtbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtbillno.TabIndex = 47
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(180, 218)
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(160, 20)
        Me.DATETIMEPIKERreg.TabIndex = 48
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(350, 218)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 49
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(520, 218)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(160, 20)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "Label9"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(690, 218)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(160, 20)
        Me.Label10.TabIndex = 51
        Me.Label10.Text = "Label10"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(860, 218)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(160, 20)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "Label8"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 248)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 20)
        Me.Label7.TabIndex = 53
        Me.Label7.Text = "Label7"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(180, 248)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 20)
        Me.Label5.TabIndex = 54
        Me.Label5.Text = "Label5"
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(350, 248)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregno.TabIndex = 55
        '
        'cmbcountryname
        '
        Me.cmbcountryname.FormattingEnabled = True
        Me.cmbcountryname.Location = New System.Drawing.Point(520, 248)
        Me.cmbcountryname.Name = "cmbcountryname"
        Me.cmbcountryname.Size = New System.Drawing.Size(160, 21)
        Me.cmbcountryname.TabIndex = 56
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(690, 248)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(160, 20)
        Me.Label74.TabIndex = 57
        Me.Label74.Text = "Label74"
        '
        'cmbtitle
        '
        Me.cmbtitle.FormattingEnabled = True
        Me.cmbtitle.Location = New System.Drawing.Point(860, 248)
        Me.cmbtitle.Name = "cmbtitle"
        Me.cmbtitle.Size = New System.Drawing.Size(160, 21)
        Me.cmbtitle.TabIndex = 58
        '
        'cmbmarotalstatus
        '
        Me.cmbmarotalstatus.FormattingEnabled = True
        Me.cmbmarotalstatus.Location = New System.Drawing.Point(10, 278)
        Me.cmbmarotalstatus.Name = "cmbmarotalstatus"
        Me.cmbmarotalstatus.Size = New System.Drawing.Size(160, 21)
        Me.cmbmarotalstatus.TabIndex = 59
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(180, 278)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(160, 20)
        Me.Label50.TabIndex = 60
        Me.Label50.Text = "Label50"
        '
        'txtstate
        '
        Me.txtstate.FormattingEnabled = True
        Me.txtstate.Location = New System.Drawing.Point(350, 278)
        Me.txtstate.Name = "txtstate"
        Me.txtstate.Size = New System.Drawing.Size(160, 21)
        Me.txtstate.TabIndex = 61
        '
        'txtcity
        '
        Me.txtcity.FormattingEnabled = True
        Me.txtcity.Location = New System.Drawing.Point(520, 278)
        Me.txtcity.Name = "txtcity"
        Me.txtcity.Size = New System.Drawing.Size(160, 21)
        Me.txtcity.TabIndex = 62
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(690, 278)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(160, 20)
        Me.txtmob1.TabIndex = 63
        '
        'txtaddress2
        '
        Me.txtaddress2.Location = New System.Drawing.Point(860, 278)
        Me.txtaddress2.Name = "txtaddress2"
        Me.txtaddress2.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress2.TabIndex = 64
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(10, 308)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress1.TabIndex = 65
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(180, 308)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(160, 20)
        Me.Label12.TabIndex = 66
        Me.Label12.Text = "Label12"
        '
        'txtnameofrelation
        '
        Me.txtnameofrelation.Location = New System.Drawing.Point(350, 308)
        Me.txtnameofrelation.Name = "txtnameofrelation"
        Me.txtnameofrelation.Size = New System.Drawing.Size(160, 20)
        Me.txtnameofrelation.TabIndex = 67
        '
        'cmbselectrelation
        '
        Me.cmbselectrelation.FormattingEnabled = True
        Me.cmbselectrelation.Location = New System.Drawing.Point(520, 308)
        Me.cmbselectrelation.Name = "cmbselectrelation"
        Me.cmbselectrelation.Size = New System.Drawing.Size(160, 21)
        Me.cmbselectrelation.TabIndex = 68
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(690, 308)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 20)
        Me.txtname.TabIndex = 69
        '
        'cmbcatogryofpatient
        '
        Me.cmbcatogryofpatient.FormattingEnabled = True
        Me.cmbcatogryofpatient.Location = New System.Drawing.Point(860, 308)
        Me.cmbcatogryofpatient.Name = "cmbcatogryofpatient"
        Me.cmbcatogryofpatient.Size = New System.Drawing.Size(160, 21)
        Me.cmbcatogryofpatient.TabIndex = 70
        '
        'cmbondnewgroup
        '
        Me.cmbondnewgroup.FormattingEnabled = True
        Me.cmbondnewgroup.Location = New System.Drawing.Point(10, 338)
        Me.cmbondnewgroup.Name = "cmbondnewgroup"
        Me.cmbondnewgroup.Size = New System.Drawing.Size(160, 21)
        Me.cmbondnewgroup.TabIndex = 71
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(180, 338)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(160, 20)
        Me.Label11.TabIndex = 72
        Me.Label11.Text = "Label11"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(350, 338)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(160, 20)
        Me.Label13.TabIndex = 73
        Me.Label13.Text = "Label13"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(520, 338)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(160, 20)
        Me.Label15.TabIndex = 74
        Me.Label15.Text = "Label15"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(690, 338)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(160, 20)
        Me.Label16.TabIndex = 75
        Me.Label16.Text = "Label16"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(860, 338)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(160, 20)
        Me.Label17.TabIndex = 76
        Me.Label17.Text = "Label17"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(10, 368)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(160, 20)
        Me.Label18.TabIndex = 77
        Me.Label18.Text = "Label18"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(180, 368)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(160, 20)
        Me.Label19.TabIndex = 78
        Me.Label19.Text = "Label19"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(350, 368)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(160, 20)
        Me.Label20.TabIndex = 79
        Me.Label20.Text = "Label20"
        '
        'datetimetxtdateofbirth
        '
        Me.datetimetxtdateofbirth.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimetxtdateofbirth.Location = New System.Drawing.Point(520, 368)
        Me.datetimetxtdateofbirth.Name = "datetimetxtdateofbirth"
        Me.datetimetxtdateofbirth.Size = New System.Drawing.Size(160, 20)
        Me.datetimetxtdateofbirth.TabIndex = 80
        '
        'txtprbpm
        '
        Me.txtprbpm.Location = New System.Drawing.Point(690, 368)
        Me.txtprbpm.Name = "txtprbpm"
        Me.txtprbpm.Size = New System.Drawing.Size(160, 20)
        Me.txtprbpm.TabIndex = 81
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(860, 368)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(160, 20)
        Me.Label70.TabIndex = 82
        Me.Label70.Text = "Label70"
        '
        'txtspo2
        '
        Me.txtspo2.Location = New System.Drawing.Point(10, 398)
        Me.txtspo2.Name = "txtspo2"
        Me.txtspo2.Size = New System.Drawing.Size(160, 20)
        Me.txtspo2.TabIndex = 83
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(180, 398)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(160, 20)
        Me.Label69.TabIndex = 84
        Me.Label69.Text = "Label69"
        '
        'txtyearmode
        '
        Me.txtyearmode.FormattingEnabled = True
        Me.txtyearmode.Location = New System.Drawing.Point(350, 398)
        Me.txtyearmode.Name = "txtyearmode"
        Me.txtyearmode.Size = New System.Drawing.Size(160, 21)
        Me.txtyearmode.TabIndex = 85
        '
        'txtyear
        '
        Me.txtyear.Location = New System.Drawing.Point(520, 398)
        Me.txtyear.Name = "txtyear"
        Me.txtyear.Size = New System.Drawing.Size(160, 20)
        Me.txtyear.TabIndex = 86
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(690, 398)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(160, 20)
        Me.Label48.TabIndex = 87
        Me.Label48.Text = "Label48"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(860, 398)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(160, 20)
        Me.Label24.TabIndex = 88
        Me.Label24.Text = "Label24"
        '
        'cmbgender
        '
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Location = New System.Drawing.Point(10, 428)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(160, 21)
        Me.cmbgender.TabIndex = 89
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(180, 428)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(160, 20)
        Me.Label36.TabIndex = 90
        Me.Label36.Text = "Label36"
        '
        'txtweight
        '
        Me.txtweight.Location = New System.Drawing.Point(350, 428)
        Me.txtweight.Name = "txtweight"
        Me.txtweight.Size = New System.Drawing.Size(160, 20)
        Me.txtweight.TabIndex = 91
        '
        'cmboccupation
        '
        Me.cmboccupation.FormattingEnabled = True
        Me.cmboccupation.Location = New System.Drawing.Point(520, 428)
        Me.cmboccupation.Name = "cmboccupation"
        Me.cmboccupation.Size = New System.Drawing.Size(160, 21)
        Me.cmboccupation.TabIndex = 92
        '
        'txtheight
        '
        Me.txtheight.Location = New System.Drawing.Point(690, 428)
        Me.txtheight.Name = "txtheight"
        Me.txtheight.Size = New System.Drawing.Size(160, 20)
        Me.txtheight.TabIndex = 93
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(860, 428)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(160, 20)
        Me.Label23.TabIndex = 94
        Me.Label23.Text = "Label23"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(10, 458)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(160, 20)
        Me.Label25.TabIndex = 95
        Me.Label25.Text = "Label25"
        '
        'cmbconsltantby
        '
        Me.cmbconsltantby.Location = New System.Drawing.Point(180, 458)
        Me.cmbconsltantby.Name = "cmbconsltantby"
        Me.cmbconsltantby.Size = New System.Drawing.Size(160, 20)
        Me.cmbconsltantby.TabIndex = 96
        '
        'cmbdiagnosis
        '
        Me.cmbdiagnosis.Location = New System.Drawing.Point(350, 458)
        Me.cmbdiagnosis.Name = "cmbdiagnosis"
        Me.cmbdiagnosis.Size = New System.Drawing.Size(160, 20)
        Me.cmbdiagnosis.TabIndex = 97
        '
        'txtrefroomno
        '
        Me.txtrefroomno.Location = New System.Drawing.Point(520, 458)
        Me.txtrefroomno.Name = "txtrefroomno"
        Me.txtrefroomno.Size = New System.Drawing.Size(160, 20)
        Me.txtrefroomno.TabIndex = 98
        '
        'txtdisper
        '
        Me.txtdisper.Location = New System.Drawing.Point(690, 458)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.Size = New System.Drawing.Size(160, 20)
        Me.txtdisper.TabIndex = 99
        '
        'txtdiscountamt
        '
        Me.txtdiscountamt.Location = New System.Drawing.Point(860, 458)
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
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(10, 488)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 101
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(180, 488)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 102
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'txtduesamt
        '
        Me.txtduesamt.Location = New System.Drawing.Point(350, 488)
        Me.txtduesamt.Name = "txtduesamt"
        Me.txtduesamt.Size = New System.Drawing.Size(160, 20)
        Me.txtduesamt.TabIndex = 103
        '
        'registrationnewerp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 700)
        Me.Controls.Add(Me.txtduesamt)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.txtdiscountamt)
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.txtrefroomno)
        Me.Controls.Add(Me.cmbdiagnosis)
        Me.Controls.Add(Me.cmbconsltantby)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtheight)
        Me.Controls.Add(Me.cmboccupation)
        Me.Controls.Add(Me.txtweight)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.cmbgender)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.txtyear)
        Me.Controls.Add(Me.txtyearmode)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.txtspo2)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.txtprbpm)
        Me.Controls.Add(Me.datetimetxtdateofbirth)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cmbondnewgroup)
        Me.Controls.Add(Me.cmbcatogryofpatient)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.cmbselectrelation)
        Me.Controls.Add(Me.txtnameofrelation)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.txtaddress2)
        Me.Controls.Add(Me.txtmob1)
        Me.Controls.Add(Me.txtcity)
        Me.Controls.Add(Me.txtstate)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.cmbmarotalstatus)
        Me.Controls.Add(Me.cmbtitle)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.cmbcountryname)
        Me.Controls.Add(Me.txtmanualregno)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.txtbillno)
        Me.Controls.Add(Me.txtno)
        Me.Controls.Add(Me.txtrighteye)
        Me.Controls.Add(Me.Label141)
        Me.Controls.Add(Me.txtlefteye)
        Me.Controls.Add(Me.DateTimePicker4edittime)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.txtdays)
        Me.Controls.Add(Me.txtmonth)
        Me.Controls.Add(Me.DateTimePicker1validupto)
        Me.Controls.Add(Me.chkdefultpicture)
        Me.Controls.Add(Me.picture1photo)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.chkautoregno)
        Me.Controls.Add(Me.txtrecno)
        Me.Controls.Add(Me.txtregnodublicate)
        Me.Controls.Add(Me.txttimeedit)
        Me.Controls.Add(Me.lblusermake)
        Me.Controls.Add(Me.cmbbarcodeserach)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.RadioButton3dia)
        Me.Controls.Add(Me.RadioButton2con)
        Me.Controls.Add(Me.RadioButton1ref)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.DataGridView1registrationrpt)
        Me.Controls.Add(Me.cmbregprevies)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.grouppatientprevies)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.cmbformatname)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.cmbpatienttype)
        Me.Controls.Add(Me.txtviewfee)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.txtbarcode)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.txtpaidfee)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.txtregnoextra)
        Me.Controls.Add(Me.txtcashpay)
        Me.Controls.Add(Me.txtotherpay)
        Me.Controls.Add(Me.cmbbank)
        Me.Controls.Add(Me.txtchddno)
        Me.Name = "registrationnewerp"
        Me.Text = "registrationnewerp"
        Me.grouppatientprevies.ResumeLayout(False)
        CType(Me.DataGridView1registrationrpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture1photo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents txtage As System.Windows.Forms.TextBox
End Class
