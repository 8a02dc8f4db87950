<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dischargebill
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbregno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbregno = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.cmbpatientstatus = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbpatientstatus = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.txtintamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtintamt = New System.Windows.Forms.Label()
        Me.txtadjamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtadjamt = New System.Windows.Forms.Label()
        Me.cmbintper = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbintper = New System.Windows.Forms.Label()
        Me.txtdues = New System.Windows.Forms.TextBox()
        Me.lbl21txtdues = New System.Windows.Forms.Label()
        Me.txttotalrec = New System.Windows.Forms.TextBox()
        Me.lbl21txttotalrec = New System.Windows.Forms.Label()
        Me.txtcardamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtcardamt = New System.Windows.Forms.Label()
        Me.txtcashamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtcashamt = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox3 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.cmbrednoedit = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrednoedit = New System.Windows.Forms.Label()
        Me.txtpreviesreceive = New System.Windows.Forms.TextBox()
        Me.lbl21txtpreviesreceive = New System.Windows.Forms.Label()
        Me.cmbsponsarname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbsponsarname = New System.Windows.Forms.Label()
        Me.cmbmedicine = New System.Windows.Forms.TextBox()
        Me.lbl21cmbmedicine = New System.Windows.Forms.Label()
        Me.lbldischargetime = New System.Windows.Forms.DateTimePicker()
        Me.lbl21lbldischargetime = New System.Windows.Forms.Label()
        Me.DateTimePicker1dischargedate = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1dischargedate = New System.Windows.Forms.Label()
        Me.txtregmaxbillno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregmaxbillno = New System.Windows.Forms.Label()
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmanualregno = New System.Windows.Forms.Label()
        Me.txttotaltaxamt = New System.Windows.Forms.TextBox()
        Me.lbl21txttotaltaxamt = New System.Windows.Forms.Label()
        Me.DataGridView3regietails = New System.Windows.Forms.DataGridView()
        Me.cmbformatname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbformatname = New System.Windows.Forms.Label()
        Me.DateTimePicker1duschargedate2 = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1duschargedate2 = New System.Windows.Forms.Label()
        Me.txtpayment = New System.Windows.Forms.TextBox()
        Me.lbl21txtpayment = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.lbl21txtage = New System.Windows.Forms.Label()
        Me.txtdiscounttotal = New System.Windows.Forms.TextBox()
        Me.lbl21txtdiscounttotal = New System.Windows.Forms.Label()
        Me.txtgender = New System.Windows.Forms.TextBox()
        Me.lbl21txtgender = New System.Windows.Forms.Label()
        Me.txtadmitdate = New System.Windows.Forms.TextBox()
        Me.lbl21txtadmitdate = New System.Windows.Forms.Label()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress = New System.Windows.Forms.Label()
        Me.txtipdno = New System.Windows.Forms.TextBox()
        Me.lbl21txtipdno = New System.Windows.Forms.Label()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregno = New System.Windows.Forms.Label()
        Me.txtroomname = New System.Windows.Forms.TextBox()
        Me.lbl21txtroomname = New System.Windows.Forms.Label()
        Me.txtparentname = New System.Windows.Forms.TextBox()
        Me.lbl21txtparentname = New System.Windows.Forms.Label()
        Me.txtamounttotal = New System.Windows.Forms.TextBox()
        Me.lbl21txtamounttotal = New System.Windows.Forms.Label()
        Me.txtbillno = New System.Windows.Forms.TextBox()
        Me.lbl21txtbillno = New System.Windows.Forms.Label()
        Me.txtduesamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtduesamt = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DataGridView1diagnocis = New System.Windows.Forms.DataGridView()
        Me.txtdoctorconsult = New System.Windows.Forms.TextBox()
        Me.lbl21txtdoctorconsult = New System.Windows.Forms.Label()
        Me.txtmobno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmobno = New System.Windows.Forms.Label()
        Me.txtreletivename = New System.Windows.Forms.TextBox()
        Me.lbl21txtreletivename = New System.Windows.Forms.Label()
        Me.txtadmittime = New System.Windows.Forms.TextBox()
        Me.lbl21txtadmittime = New System.Windows.Forms.Label()
        Me.txtayushmanopdno = New System.Windows.Forms.TextBox()
        Me.lbl21txtayushmanopdno = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Label13dis = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.cmbtime = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtime = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmbmode = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbmode = New System.Windows.Forms.Label()
        Me.cmbpaytype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbpaytype = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3regietails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1diagnocis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl21cmbregno
        '
        Me.lbl21cmbregno.AutoSize = True
        Me.lbl21cmbregno.Location = New System.Drawing.Point(10, 9)
        Me.lbl21cmbregno.Name = "lbl21cmbregno"
        Me.lbl21cmbregno.Text = "Reg No"
        '
        'cmbregno
        '
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(10, 23)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbregno.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 16
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 453)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 1
        '
        'lbl21cmbpatientstatus
        '
        Me.lbl21cmbpatientstatus.AutoSize = True
        Me.lbl21cmbpatientstatus.Location = New System.Drawing.Point(180, 9)
        Me.lbl21cmbpatientstatus.Name = "lbl21cmbpatientstatus"
        Me.lbl21cmbpatientstatus.Text = "Patient Status"
        '
        'cmbpatientstatus
        '
        Me.cmbpatientstatus.FormattingEnabled = True
        Me.cmbpatientstatus.Location = New System.Drawing.Point(180, 23)
        Me.cmbpatientstatus.Name = "cmbpatientstatus"
        Me.cmbpatientstatus.Size = New System.Drawing.Size(160, 21)
        Me.cmbpatientstatus.TabIndex = 2
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(520, 453)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.Text = "Discharge Status"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(350, 23)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 4
        Me.Button7.Text = "Calculate Bill"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'lbl21txtintamt
        '
        Me.lbl21txtintamt.AutoSize = True
        Me.lbl21txtintamt.Location = New System.Drawing.Point(520, 9)
        Me.lbl21txtintamt.Name = "lbl21txtintamt"
        Me.lbl21txtintamt.Text = "Int Amount"
        '
        'txtintamt
        '
        Me.txtintamt.Location = New System.Drawing.Point(520, 23)
        Me.txtintamt.Name = "txtintamt"
        Me.txtintamt.Size = New System.Drawing.Size(160, 20)
        Me.txtintamt.TabIndex = 5
        '
        'lbl21txtadjamt
        '
        Me.lbl21txtadjamt.AutoSize = True
        Me.lbl21txtadjamt.Location = New System.Drawing.Point(690, 9)
        Me.lbl21txtadjamt.Name = "lbl21txtadjamt"
        Me.lbl21txtadjamt.Text = "Adjamt"
        '
        'txtadjamt
        '
        Me.txtadjamt.Location = New System.Drawing.Point(690, 23)
        Me.txtadjamt.Name = "txtadjamt"
        Me.txtadjamt.Size = New System.Drawing.Size(160, 20)
        Me.txtadjamt.TabIndex = 6
        '
        'lbl21cmbintper
        '
        Me.lbl21cmbintper.AutoSize = True
        Me.lbl21cmbintper.Location = New System.Drawing.Point(860, 9)
        Me.lbl21cmbintper.Name = "lbl21cmbintper"
        Me.lbl21cmbintper.Text = "Int %"
        '
        'cmbintper
        '
        Me.cmbintper.FormattingEnabled = True
        Me.cmbintper.Location = New System.Drawing.Point(860, 23)
        Me.cmbintper.Name = "cmbintper"
        Me.cmbintper.Size = New System.Drawing.Size(160, 21)
        Me.cmbintper.TabIndex = 7
        '
        'lbl21txtdues
        '
        Me.lbl21txtdues.AutoSize = True
        Me.lbl21txtdues.Location = New System.Drawing.Point(10, 54)
        Me.lbl21txtdues.Name = "lbl21txtdues"
        Me.lbl21txtdues.Text = "Dues"
        '
        'txtdues
        '
        Me.txtdues.Location = New System.Drawing.Point(10, 68)
        Me.txtdues.Name = "txtdues"
        Me.txtdues.Size = New System.Drawing.Size(160, 20)
        Me.txtdues.TabIndex = 8
        '
        'lbl21txttotalrec
        '
        Me.lbl21txttotalrec.AutoSize = True
        Me.lbl21txttotalrec.Location = New System.Drawing.Point(180, 54)
        Me.lbl21txttotalrec.Name = "lbl21txttotalrec"
        Me.lbl21txttotalrec.Text = "Total Received"
        '
        'txttotalrec
        '
        Me.txttotalrec.Location = New System.Drawing.Point(180, 68)
        Me.txttotalrec.Name = "txttotalrec"
        Me.txttotalrec.Size = New System.Drawing.Size(160, 20)
        Me.txttotalrec.TabIndex = 9
        '
        'lbl21txtcardamt
        '
        Me.lbl21txtcardamt.AutoSize = True
        Me.lbl21txtcardamt.Location = New System.Drawing.Point(350, 54)
        Me.lbl21txtcardamt.Name = "lbl21txtcardamt"
        Me.lbl21txtcardamt.Text = "Card Amount"
        '
        'txtcardamt
        '
        Me.txtcardamt.Location = New System.Drawing.Point(350, 68)
        Me.txtcardamt.Name = "txtcardamt"
        Me.txtcardamt.Size = New System.Drawing.Size(160, 20)
        Me.txtcardamt.TabIndex = 10
        '
        'lbl21txtcashamt
        '
        Me.lbl21txtcashamt.AutoSize = True
        Me.lbl21txtcashamt.Location = New System.Drawing.Point(520, 54)
        Me.lbl21txtcashamt.Name = "lbl21txtcashamt"
        Me.lbl21txtcashamt.Text = "Cash Amount"
        '
        'txtcashamt
        '
        Me.txtcashamt.Location = New System.Drawing.Point(520, 68)
        Me.txtcashamt.Name = "txtcashamt"
        Me.txtcashamt.Size = New System.Drawing.Size(160, 20)
        Me.txtcashamt.TabIndex = 11
        '
        'lbl21TextBox3
        '
        Me.lbl21TextBox3.AutoSize = True
        Me.lbl21TextBox3.Location = New System.Drawing.Point(690, 54)
        Me.lbl21TextBox3.Name = "lbl21TextBox3"
        Me.lbl21TextBox3.Text = "Bill Total"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(690, 68)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(160, 20)
        Me.TextBox3.TabIndex = 12
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(860, 68)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox2.TabIndex = 13
        Me.CheckBox2.Text = "Edit Saved Bill"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'lbl21cmbrednoedit
        '
        Me.lbl21cmbrednoedit.AutoSize = True
        Me.lbl21cmbrednoedit.Location = New System.Drawing.Point(10, 99)
        Me.lbl21cmbrednoedit.Name = "lbl21cmbrednoedit"
        Me.lbl21cmbrednoedit.Text = "Reg No"
        '
        'cmbrednoedit
        '
        Me.cmbrednoedit.FormattingEnabled = True
        Me.cmbrednoedit.Location = New System.Drawing.Point(10, 113)
        Me.cmbrednoedit.Name = "cmbrednoedit"
        Me.cmbrednoedit.Size = New System.Drawing.Size(160, 21)
        Me.cmbrednoedit.TabIndex = 14
        '
        'lbl21txtpreviesreceive
        '
        Me.lbl21txtpreviesreceive.AutoSize = True
        Me.lbl21txtpreviesreceive.Location = New System.Drawing.Point(180, 99)
        Me.lbl21txtpreviesreceive.Name = "lbl21txtpreviesreceive"
        Me.lbl21txtpreviesreceive.Text = "Previesreceive"
        '
        'txtpreviesreceive
        '
        Me.txtpreviesreceive.Location = New System.Drawing.Point(180, 113)
        Me.txtpreviesreceive.Name = "txtpreviesreceive"
        Me.txtpreviesreceive.Size = New System.Drawing.Size(160, 20)
        Me.txtpreviesreceive.TabIndex = 15
        '
        'lbl21cmbsponsarname
        '
        Me.lbl21cmbsponsarname.AutoSize = True
        Me.lbl21cmbsponsarname.Location = New System.Drawing.Point(350, 99)
        Me.lbl21cmbsponsarname.Name = "lbl21cmbsponsarname"
        Me.lbl21cmbsponsarname.Text = "Sponsarname"
        '
        'cmbsponsarname
        '
        Me.cmbsponsarname.FormattingEnabled = True
        Me.cmbsponsarname.Location = New System.Drawing.Point(350, 113)
        Me.cmbsponsarname.Name = "cmbsponsarname"
        Me.cmbsponsarname.Size = New System.Drawing.Size(160, 21)
        Me.cmbsponsarname.TabIndex = 16
        '
        'lbl21cmbmedicine
        '
        Me.lbl21cmbmedicine.AutoSize = True
        Me.lbl21cmbmedicine.Location = New System.Drawing.Point(520, 99)
        Me.lbl21cmbmedicine.Name = "lbl21cmbmedicine"
        Me.lbl21cmbmedicine.Text = "Medicine"
        '
        'cmbmedicine
        '
        Me.cmbmedicine.Location = New System.Drawing.Point(520, 113)
        Me.cmbmedicine.Name = "cmbmedicine"
        Me.cmbmedicine.Size = New System.Drawing.Size(160, 20)
        Me.cmbmedicine.TabIndex = 17
        '
        'lbl21lbldischargetime
        '
        Me.lbl21lbldischargetime.AutoSize = True
        Me.lbl21lbldischargetime.Location = New System.Drawing.Point(690, 99)
        Me.lbl21lbldischargetime.Name = "lbl21lbldischargetime"
        Me.lbl21lbldischargetime.Text = "Discharge Time"
        '
        'lbldischargetime
        '
        Me.lbldischargetime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.lbldischargetime.Location = New System.Drawing.Point(690, 113)
        Me.lbldischargetime.Name = "lbldischargetime"
        Me.lbldischargetime.Size = New System.Drawing.Size(160, 20)
        Me.lbldischargetime.TabIndex = 18
        '
        'lbl21DateTimePicker1dischargedate
        '
        Me.lbl21DateTimePicker1dischargedate.AutoSize = True
        Me.lbl21DateTimePicker1dischargedate.Location = New System.Drawing.Point(860, 99)
        Me.lbl21DateTimePicker1dischargedate.Name = "lbl21DateTimePicker1dischargedate"
        Me.lbl21DateTimePicker1dischargedate.Text = "Discharge Date"
        '
        'DateTimePicker1dischargedate
        '
        Me.DateTimePicker1dischargedate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1dischargedate.Location = New System.Drawing.Point(860, 113)
        Me.DateTimePicker1dischargedate.Name = "DateTimePicker1dischargedate"
        Me.DateTimePicker1dischargedate.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1dischargedate.TabIndex = 19
        '
        'lbl21txtregmaxbillno
        '
        Me.lbl21txtregmaxbillno.AutoSize = True
        Me.lbl21txtregmaxbillno.Location = New System.Drawing.Point(10, 144)
        Me.lbl21txtregmaxbillno.Name = "lbl21txtregmaxbillno"
        Me.lbl21txtregmaxbillno.Text = "Reg Bill No"
        '
        'txtregmaxbillno
        '
        Me.txtregmaxbillno.Location = New System.Drawing.Point(10, 158)
        Me.txtregmaxbillno.Name = "txtregmaxbillno"
        Me.txtregmaxbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtregmaxbillno.TabIndex = 20
        '
        'lbl21txtmanualregno
        '
        Me.lbl21txtmanualregno.AutoSize = True
        Me.lbl21txtmanualregno.Location = New System.Drawing.Point(180, 144)
        Me.lbl21txtmanualregno.Name = "lbl21txtmanualregno"
        Me.lbl21txtmanualregno.Text = "Manual Reg No"
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(180, 158)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregno.TabIndex = 21
        '
        'lbl21txttotaltaxamt
        '
        Me.lbl21txttotaltaxamt.AutoSize = True
        Me.lbl21txttotaltaxamt.Location = New System.Drawing.Point(350, 144)
        Me.lbl21txttotaltaxamt.Name = "lbl21txttotaltaxamt"
        Me.lbl21txttotaltaxamt.Text = "Total Tax Amount"
        '
        'txttotaltaxamt
        '
        Me.txttotaltaxamt.Location = New System.Drawing.Point(350, 158)
        Me.txttotaltaxamt.Name = "txttotaltaxamt"
        Me.txttotaltaxamt.Size = New System.Drawing.Size(160, 20)
        Me.txttotaltaxamt.TabIndex = 22
        '
        'DataGridView3regietails
        '
        Me.DataGridView3regietails.AllowUserToAddRows = False
        Me.DataGridView3regietails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3regietails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column29, Me.Column31, Me.Column30, Me.Column6, Me.Column1, Me.Column7, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column10, Me.Column8, Me.Column9, Me.Column11, Me.Column19, Me.Column20, Me.Column21, Me.Column22, Me.Column23})
        Me.DataGridView3regietails.Location = New System.Drawing.Point(10, 643)
        Me.DataGridView3regietails.Name = "DataGridView3regietails"
        Me.DataGridView3regietails.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView3regietails.TabIndex = 23
        '
        'lbl21cmbformatname
        '
        Me.lbl21cmbformatname.AutoSize = True
        Me.lbl21cmbformatname.Location = New System.Drawing.Point(520, 144)
        Me.lbl21cmbformatname.Name = "lbl21cmbformatname"
        Me.lbl21cmbformatname.Text = "Format Name"
        '
        'cmbformatname
        '
        Me.cmbformatname.FormattingEnabled = True
        Me.cmbformatname.Location = New System.Drawing.Point(520, 158)
        Me.cmbformatname.Name = "cmbformatname"
        Me.cmbformatname.Size = New System.Drawing.Size(160, 21)
        Me.cmbformatname.TabIndex = 24
        '
        'lbl21DateTimePicker1duschargedate2
        '
        Me.lbl21DateTimePicker1duschargedate2.AutoSize = True
        Me.lbl21DateTimePicker1duschargedate2.Location = New System.Drawing.Point(690, 144)
        Me.lbl21DateTimePicker1duschargedate2.Name = "lbl21DateTimePicker1duschargedate2"
        Me.lbl21DateTimePicker1duschargedate2.Text = "Dus Charge Date 2"
        '
        'DateTimePicker1duschargedate2
        '
        Me.DateTimePicker1duschargedate2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1duschargedate2.Location = New System.Drawing.Point(690, 158)
        Me.DateTimePicker1duschargedate2.Name = "DateTimePicker1duschargedate2"
        Me.DateTimePicker1duschargedate2.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1duschargedate2.TabIndex = 25
        '
        'lbl21txtpayment
        '
        Me.lbl21txtpayment.AutoSize = True
        Me.lbl21txtpayment.Location = New System.Drawing.Point(860, 144)
        Me.lbl21txtpayment.Name = "lbl21txtpayment"
        Me.lbl21txtpayment.Text = "Payment"
        '
        'txtpayment
        '
        Me.txtpayment.Location = New System.Drawing.Point(860, 158)
        Me.txtpayment.Name = "txtpayment"
        Me.txtpayment.Size = New System.Drawing.Size(160, 20)
        Me.txtpayment.TabIndex = 26
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(10, 189)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(10, 203)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 20)
        Me.txtname.TabIndex = 27
        '
        'lbl21txtage
        '
        Me.lbl21txtage.AutoSize = True
        Me.lbl21txtage.Location = New System.Drawing.Point(180, 189)
        Me.lbl21txtage.Name = "lbl21txtage"
        Me.lbl21txtage.Text = "Age"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(180, 203)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 28
        '
        'lbl21txtdiscounttotal
        '
        Me.lbl21txtdiscounttotal.AutoSize = True
        Me.lbl21txtdiscounttotal.Location = New System.Drawing.Point(350, 189)
        Me.lbl21txtdiscounttotal.Name = "lbl21txtdiscounttotal"
        Me.lbl21txtdiscounttotal.Text = "Discount Total"
        '
        'txtdiscounttotal
        '
        Me.txtdiscounttotal.Location = New System.Drawing.Point(350, 203)
        Me.txtdiscounttotal.Name = "txtdiscounttotal"
        Me.txtdiscounttotal.Size = New System.Drawing.Size(160, 20)
        Me.txtdiscounttotal.TabIndex = 29
        '
        'lbl21txtgender
        '
        Me.lbl21txtgender.AutoSize = True
        Me.lbl21txtgender.Location = New System.Drawing.Point(520, 189)
        Me.lbl21txtgender.Name = "lbl21txtgender"
        Me.lbl21txtgender.Text = "Gender"
        '
        'txtgender
        '
        Me.txtgender.Location = New System.Drawing.Point(520, 203)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(160, 20)
        Me.txtgender.TabIndex = 30
        '
        'lbl21txtadmitdate
        '
        Me.lbl21txtadmitdate.AutoSize = True
        Me.lbl21txtadmitdate.Location = New System.Drawing.Point(690, 189)
        Me.lbl21txtadmitdate.Name = "lbl21txtadmitdate"
        Me.lbl21txtadmitdate.Text = "Admit Date"
        '
        'txtadmitdate
        '
        Me.txtadmitdate.Location = New System.Drawing.Point(690, 203)
        Me.txtadmitdate.Name = "txtadmitdate"
        Me.txtadmitdate.Size = New System.Drawing.Size(160, 20)
        Me.txtadmitdate.TabIndex = 31
        '
        'lbl21txtaddress
        '
        Me.lbl21txtaddress.AutoSize = True
        Me.lbl21txtaddress.Location = New System.Drawing.Point(860, 189)
        Me.lbl21txtaddress.Name = "lbl21txtaddress"
        Me.lbl21txtaddress.Text = "Address"
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(860, 203)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress.TabIndex = 32
        '
        'lbl21txtipdno
        '
        Me.lbl21txtipdno.AutoSize = True
        Me.lbl21txtipdno.Location = New System.Drawing.Point(10, 234)
        Me.lbl21txtipdno.Name = "lbl21txtipdno"
        Me.lbl21txtipdno.Text = "Discharge No"
        '
        'txtipdno
        '
        Me.txtipdno.Location = New System.Drawing.Point(10, 248)
        Me.txtipdno.Name = "txtipdno"
        Me.txtipdno.Size = New System.Drawing.Size(160, 20)
        Me.txtipdno.TabIndex = 33
        '
        'lbl21txtregno
        '
        Me.lbl21txtregno.AutoSize = True
        Me.lbl21txtregno.Location = New System.Drawing.Point(180, 234)
        Me.lbl21txtregno.Name = "lbl21txtregno"
        Me.lbl21txtregno.Text = "Reg No"
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(180, 248)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 34
        '
        'lbl21txtroomname
        '
        Me.lbl21txtroomname.AutoSize = True
        Me.lbl21txtroomname.Location = New System.Drawing.Point(350, 234)
        Me.lbl21txtroomname.Name = "lbl21txtroomname"
        Me.lbl21txtroomname.Text = "Room Name"
        '
        'txtroomname
        '
        Me.txtroomname.Location = New System.Drawing.Point(350, 248)
        Me.txtroomname.Name = "txtroomname"
        Me.txtroomname.Size = New System.Drawing.Size(160, 20)
        Me.txtroomname.TabIndex = 35
        '
        'lbl21txtparentname
        '
        Me.lbl21txtparentname.AutoSize = True
        Me.lbl21txtparentname.Location = New System.Drawing.Point(520, 234)
        Me.lbl21txtparentname.Name = "lbl21txtparentname"
        Me.lbl21txtparentname.Text = "Parent Name"
        '
        'txtparentname
        '
        Me.txtparentname.Location = New System.Drawing.Point(520, 248)
        Me.txtparentname.Name = "txtparentname"
        Me.txtparentname.Size = New System.Drawing.Size(160, 20)
        Me.txtparentname.TabIndex = 36
        '
        'lbl21txtamounttotal
        '
        Me.lbl21txtamounttotal.AutoSize = True
        Me.lbl21txtamounttotal.Location = New System.Drawing.Point(690, 234)
        Me.lbl21txtamounttotal.Name = "lbl21txtamounttotal"
        Me.lbl21txtamounttotal.Text = "Amount Total"
        '
        'txtamounttotal
        '
        Me.txtamounttotal.Location = New System.Drawing.Point(690, 248)
        Me.txtamounttotal.Name = "txtamounttotal"
        Me.txtamounttotal.Size = New System.Drawing.Size(160, 20)
        Me.txtamounttotal.TabIndex = 37
        '
        'lbl21txtbillno
        '
        Me.lbl21txtbillno.AutoSize = True
        Me.lbl21txtbillno.Location = New System.Drawing.Point(860, 234)
        Me.lbl21txtbillno.Name = "lbl21txtbillno"
        Me.lbl21txtbillno.Text = "Bill No"
        '
        'txtbillno
        '
        Me.txtbillno.Location = New System.Drawing.Point(860, 248)
        Me.txtbillno.Name = "txtbillno"
        Me.txtbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtbillno.TabIndex = 38
        '
        'lbl21txtduesamt
        '
        Me.lbl21txtduesamt.AutoSize = True
        Me.lbl21txtduesamt.Location = New System.Drawing.Point(10, 279)
        Me.lbl21txtduesamt.Name = "lbl21txtduesamt"
        Me.lbl21txtduesamt.Text = "Duesamt"
        '
        'txtduesamt
        '
        Me.txtduesamt.Location = New System.Drawing.Point(10, 293)
        Me.txtduesamt.Name = "txtduesamt"
        Me.txtduesamt.Size = New System.Drawing.Size(160, 20)
        Me.txtduesamt.TabIndex = 39
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(520, 643)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 120)
        Me.PictureBox1.TabIndex = 40
        '
        'DataGridView1diagnocis
        '
        Me.DataGridView1diagnocis.AllowUserToAddRows = False
        Me.DataGridView1diagnocis.ColumnCount = 10
        Me.DataGridView1diagnocis.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1diagnocis.Location = New System.Drawing.Point(10, 833)
        Me.DataGridView1diagnocis.Name = "DataGridView1diagnocis"
        Me.DataGridView1diagnocis.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1diagnocis.TabIndex = 41
        '
        'lbl21txtdoctorconsult
        '
        Me.lbl21txtdoctorconsult.AutoSize = True
        Me.lbl21txtdoctorconsult.Location = New System.Drawing.Point(180, 279)
        Me.lbl21txtdoctorconsult.Name = "lbl21txtdoctorconsult"
        Me.lbl21txtdoctorconsult.Text = "Doctorconsult"
        '
        'txtdoctorconsult
        '
        Me.txtdoctorconsult.Location = New System.Drawing.Point(180, 293)
        Me.txtdoctorconsult.Name = "txtdoctorconsult"
        Me.txtdoctorconsult.Size = New System.Drawing.Size(160, 20)
        Me.txtdoctorconsult.TabIndex = 42
        '
        'lbl21txtmobno
        '
        Me.lbl21txtmobno.AutoSize = True
        Me.lbl21txtmobno.Location = New System.Drawing.Point(350, 279)
        Me.lbl21txtmobno.Name = "lbl21txtmobno"
        Me.lbl21txtmobno.Text = "Mobile No"
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(350, 293)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(160, 20)
        Me.txtmobno.TabIndex = 43
        '
        'lbl21txtreletivename
        '
        Me.lbl21txtreletivename.AutoSize = True
        Me.lbl21txtreletivename.Location = New System.Drawing.Point(520, 279)
        Me.lbl21txtreletivename.Name = "lbl21txtreletivename"
        Me.lbl21txtreletivename.Text = "Reletive Name"
        '
        'txtreletivename
        '
        Me.txtreletivename.Location = New System.Drawing.Point(520, 293)
        Me.txtreletivename.Name = "txtreletivename"
        Me.txtreletivename.Size = New System.Drawing.Size(160, 20)
        Me.txtreletivename.TabIndex = 44
        '
        'lbl21txtadmittime
        '
        Me.lbl21txtadmittime.AutoSize = True
        Me.lbl21txtadmittime.Location = New System.Drawing.Point(690, 279)
        Me.lbl21txtadmittime.Name = "lbl21txtadmittime"
        Me.lbl21txtadmittime.Text = "Admit Time"
        '
        'txtadmittime
        '
        Me.txtadmittime.Location = New System.Drawing.Point(690, 293)
        Me.txtadmittime.Name = "txtadmittime"
        Me.txtadmittime.Size = New System.Drawing.Size(160, 20)
        Me.txtadmittime.TabIndex = 45
        '
        'lbl21txtayushmanopdno
        '
        Me.lbl21txtayushmanopdno.AutoSize = True
        Me.lbl21txtayushmanopdno.Location = New System.Drawing.Point(860, 279)
        Me.lbl21txtayushmanopdno.Name = "lbl21txtayushmanopdno"
        Me.lbl21txtayushmanopdno.Text = "Ayushman Opd No"
        '
        'txtayushmanopdno
        '
        Me.txtayushmanopdno.Location = New System.Drawing.Point(860, 293)
        Me.txtayushmanopdno.Name = "txtayushmanopdno"
        Me.txtayushmanopdno.Size = New System.Drawing.Size(160, 20)
        Me.txtayushmanopdno.TabIndex = 46
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 338)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(160, 20)
        Me.Label11.TabIndex = 47
        Me.Label11.Text = ""
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnCount = 7
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(520, 833)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView2.TabIndex = 48
        '
        'Label13dis
        '
        Me.Label13dis.Location = New System.Drawing.Point(180, 338)
        Me.Label13dis.Name = "Label13dis"
        Me.Label13dis.Size = New System.Drawing.Size(160, 20)
        Me.Label13dis.TabIndex = 49
        Me.Label13dis.Text = ""
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(350, 338)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(160, 25)
        Me.Button12.TabIndex = 50
        Me.Button12.Text = "Button12"
        Me.Button12.Visible = False
        Me.Button12.UseVisualStyleBackColor = True
        '
        'lbl21cmbtime
        '
        Me.lbl21cmbtime.AutoSize = True
        Me.lbl21cmbtime.Location = New System.Drawing.Point(520, 324)
        Me.lbl21cmbtime.Name = "lbl21cmbtime"
        Me.lbl21cmbtime.Text = "Time"
        '
        'cmbtime
        '
        Me.cmbtime.FormattingEnabled = True
        Me.cmbtime.Location = New System.Drawing.Point(520, 338)
        Me.cmbtime.Name = "cmbtime"
        Me.cmbtime.Size = New System.Drawing.Size(160, 21)
        Me.cmbtime.TabIndex = 51
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(690, 338)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 52
        Me.Button3.Text = "Discharge Status"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(860, 338)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(160, 20)
        Me.Label15.TabIndex = 53
        Me.Label15.Text = "Label15"
        Me.Label15.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(10, 383)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 54
        Me.CheckBox1.Text = "Show Photo"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(180, 383)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 55
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lbl21cmbmode
        '
        Me.lbl21cmbmode.AutoSize = True
        Me.lbl21cmbmode.Location = New System.Drawing.Point(350, 369)
        Me.lbl21cmbmode.Name = "lbl21cmbmode"
        Me.lbl21cmbmode.Text = "Mode"
        '
        'cmbmode
        '
        Me.cmbmode.FormattingEnabled = True
        Me.cmbmode.Location = New System.Drawing.Point(350, 383)
        Me.cmbmode.Name = "cmbmode"
        Me.cmbmode.Size = New System.Drawing.Size(160, 21)
        Me.cmbmode.TabIndex = 56
        '
        'lbl21cmbpaytype
        '
        Me.lbl21cmbpaytype.AutoSize = True
        Me.lbl21cmbpaytype.Location = New System.Drawing.Point(520, 369)
        Me.lbl21cmbpaytype.Name = "lbl21cmbpaytype"
        Me.lbl21cmbpaytype.Text = "Pay Type"
        '
        'cmbpaytype
        '
        Me.cmbpaytype.FormattingEnabled = True
        Me.cmbpaytype.Location = New System.Drawing.Point(520, 383)
        Me.cmbpaytype.Name = "cmbpaytype"
        Me.cmbpaytype.Size = New System.Drawing.Size(160, 21)
        Me.cmbpaytype.TabIndex = 57
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(690, 383)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 58
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(860, 383)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 59
        Me.Button4.Text = "Edit Discharge Status"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(10, 413)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 60
        Me.Button5.Text = "Save and Print"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(180, 413)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 61
        Me.Button2.Text = "Delete Bill"
        Me.Button2.UseVisualStyleBackColor = True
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
        'Column6
        '
        Me.Column6.HeaderText = "Column6"
        Me.Column6.Name = "Column6"
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        '
        'Column7
        '
        Me.Column7.HeaderText = "Column7"
        Me.Column7.Name = "Column7"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "Column4"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Column5"
        Me.Column5.Name = "Column5"
        '
        'Column10
        '
        Me.Column10.HeaderText = "Column10"
        Me.Column10.Name = "Column10"
        '
        'Column8
        '
        Me.Column8.HeaderText = "Column8"
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        Me.Column9.HeaderText = "Column9"
        Me.Column9.Name = "Column9"
        '
        'Column11
        '
        Me.Column11.HeaderText = "Column11"
        Me.Column11.Name = "Column11"
        '
        'Column19
        '
        Me.Column19.HeaderText = "Column19"
        Me.Column19.Name = "Column19"
        '
        'Column20
        '
        Me.Column20.HeaderText = "Column20"
        Me.Column20.Name = "Column20"
        '
        'Column21
        '
        Me.Column21.HeaderText = "Column21"
        Me.Column21.Name = "Column21"
        '
        'Column22
        '
        Me.Column22.HeaderText = "Column22"
        Me.Column22.Name = "Column22"
        '
        'Column23
        '
        Me.Column23.HeaderText = "Column23"
        Me.Column23.Name = "Column23"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(350, 413)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 62
        Me.ComboBox1.Visible = False
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(520, 413)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(160, 25)
        Me.Button14.TabIndex = 63
        Me.Button14.Text = "Default Print"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'dischargebill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 835)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.cmbpaytype)
        Me.Controls.Add(Me.lbl21cmbpaytype)
        Me.Controls.Add(Me.cmbmode)
        Me.Controls.Add(Me.lbl21cmbmode)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.cmbtime)
        Me.Controls.Add(Me.lbl21cmbtime)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Label13dis)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtayushmanopdno)
        Me.Controls.Add(Me.lbl21txtayushmanopdno)
        Me.Controls.Add(Me.txtadmittime)
        Me.Controls.Add(Me.lbl21txtadmittime)
        Me.Controls.Add(Me.txtreletivename)
        Me.Controls.Add(Me.lbl21txtreletivename)
        Me.Controls.Add(Me.txtmobno)
        Me.Controls.Add(Me.lbl21txtmobno)
        Me.Controls.Add(Me.txtdoctorconsult)
        Me.Controls.Add(Me.lbl21txtdoctorconsult)
        Me.Controls.Add(Me.DataGridView1diagnocis)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtduesamt)
        Me.Controls.Add(Me.lbl21txtduesamt)
        Me.Controls.Add(Me.txtbillno)
        Me.Controls.Add(Me.lbl21txtbillno)
        Me.Controls.Add(Me.txtamounttotal)
        Me.Controls.Add(Me.lbl21txtamounttotal)
        Me.Controls.Add(Me.txtparentname)
        Me.Controls.Add(Me.lbl21txtparentname)
        Me.Controls.Add(Me.txtroomname)
        Me.Controls.Add(Me.lbl21txtroomname)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.lbl21txtregno)
        Me.Controls.Add(Me.txtipdno)
        Me.Controls.Add(Me.lbl21txtipdno)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.lbl21txtaddress)
        Me.Controls.Add(Me.txtadmitdate)
        Me.Controls.Add(Me.lbl21txtadmitdate)
        Me.Controls.Add(Me.txtgender)
        Me.Controls.Add(Me.lbl21txtgender)
        Me.Controls.Add(Me.txtdiscounttotal)
        Me.Controls.Add(Me.lbl21txtdiscounttotal)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.lbl21txtage)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.txtpayment)
        Me.Controls.Add(Me.lbl21txtpayment)
        Me.Controls.Add(Me.DateTimePicker1duschargedate2)
        Me.Controls.Add(Me.lbl21DateTimePicker1duschargedate2)
        Me.Controls.Add(Me.cmbformatname)
        Me.Controls.Add(Me.lbl21cmbformatname)
        Me.Controls.Add(Me.DataGridView3regietails)
        Me.Controls.Add(Me.txttotaltaxamt)
        Me.Controls.Add(Me.lbl21txttotaltaxamt)
        Me.Controls.Add(Me.txtmanualregno)
        Me.Controls.Add(Me.lbl21txtmanualregno)
        Me.Controls.Add(Me.txtregmaxbillno)
        Me.Controls.Add(Me.lbl21txtregmaxbillno)
        Me.Controls.Add(Me.DateTimePicker1dischargedate)
        Me.Controls.Add(Me.lbl21DateTimePicker1dischargedate)
        Me.Controls.Add(Me.lbldischargetime)
        Me.Controls.Add(Me.lbl21lbldischargetime)
        Me.Controls.Add(Me.cmbmedicine)
        Me.Controls.Add(Me.lbl21cmbmedicine)
        Me.Controls.Add(Me.cmbsponsarname)
        Me.Controls.Add(Me.lbl21cmbsponsarname)
        Me.Controls.Add(Me.txtpreviesreceive)
        Me.Controls.Add(Me.lbl21txtpreviesreceive)
        Me.Controls.Add(Me.cmbrednoedit)
        Me.Controls.Add(Me.lbl21cmbrednoedit)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.lbl21TextBox3)
        Me.Controls.Add(Me.txtcashamt)
        Me.Controls.Add(Me.lbl21txtcashamt)
        Me.Controls.Add(Me.txtcardamt)
        Me.Controls.Add(Me.lbl21txtcardamt)
        Me.Controls.Add(Me.txttotalrec)
        Me.Controls.Add(Me.lbl21txttotalrec)
        Me.Controls.Add(Me.txtdues)
        Me.Controls.Add(Me.lbl21txtdues)
        Me.Controls.Add(Me.cmbintper)
        Me.Controls.Add(Me.lbl21cmbintper)
        Me.Controls.Add(Me.txtadjamt)
        Me.Controls.Add(Me.lbl21txtadjamt)
        Me.Controls.Add(Me.txtintamt)
        Me.Controls.Add(Me.lbl21txtintamt)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.cmbpatientstatus)
        Me.Controls.Add(Me.lbl21cmbpatientstatus)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.lbl21cmbregno)
        Me.Name = "dischargebill"
        Me.Text = "dischargebill"
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3regietails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1diagnocis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21TextBox3 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbregno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbpatientstatus As System.Windows.Forms.Label
    Friend WithEvents lbl21txtintamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtadjamt As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbintper As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdues As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotalrec As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcardamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcashamt As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrednoedit As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpreviesreceive As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbsponsarname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbmedicine As System.Windows.Forms.Label
    Friend WithEvents lbl21lbldischargetime As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1dischargedate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregmaxbillno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmanualregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotaltaxamt As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbformatname As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1duschargedate2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpayment As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtage As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdiscounttotal As System.Windows.Forms.Label
    Friend WithEvents lbl21txtgender As System.Windows.Forms.Label
    Friend WithEvents lbl21txtadmitdate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress As System.Windows.Forms.Label
    Friend WithEvents lbl21txtipdno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtroomname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtparentname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamounttotal As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbillno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtduesamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdoctorconsult As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmobno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtreletivename As System.Windows.Forms.Label
    Friend WithEvents lbl21txtadmittime As System.Windows.Forms.Label
    Friend WithEvents lbl21txtayushmanopdno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtime As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbmode As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbpaytype As System.Windows.Forms.Label

    Friend WithEvents txtpayment As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents txtdiscounttotal As System.Windows.Forms.TextBox
    Friend WithEvents txtgender As System.Windows.Forms.TextBox
    Friend WithEvents txtadmitdate As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents txtipdno As System.Windows.Forms.TextBox
    Friend WithEvents txtregno As System.Windows.Forms.TextBox
    Friend WithEvents txtroomname As System.Windows.Forms.TextBox
    Friend WithEvents txtparentname As System.Windows.Forms.TextBox
    Friend WithEvents txtamounttotal As System.Windows.Forms.TextBox
    Friend WithEvents txtbillno As System.Windows.Forms.TextBox
    Friend WithEvents txtduesamt As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridView1diagnocis As System.Windows.Forms.DataGridView
    Friend WithEvents txtdoctorconsult As System.Windows.Forms.TextBox
    Friend WithEvents txtmobno As System.Windows.Forms.TextBox
    Friend WithEvents txtreletivename As System.Windows.Forms.TextBox
    Friend WithEvents txtadmittime As System.Windows.Forms.TextBox
    Friend WithEvents txtayushmanopdno As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label13dis As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents cmbtime As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmbmode As System.Windows.Forms.ComboBox
    Friend WithEvents cmbpaytype As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
End Class
