<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ipdservicequatation
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox3 = New System.Windows.Forms.Label()
        Me.txtpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtpay = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtdues = New System.Windows.Forms.TextBox()
        Me.lbl21txtdues = New System.Windows.Forms.Label()
        Me.chkreg = New System.Windows.Forms.CheckBox()
        Me.chkroom = New System.Windows.Forms.CheckBox()
        Me.chksample = New System.Windows.Forms.CheckBox()
        Me.txtrecamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtrecamt = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.txtadmitdate = New System.Windows.Forms.DateTimePicker()
        Me.lbl21txtadmitdate = New System.Windows.Forms.Label()
        Me.txtmobileno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmobileno = New System.Windows.Forms.Label()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.cmbrednoedit = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrednoedit = New System.Windows.Forms.Label()
        Me.txtayshmanopdno = New System.Windows.Forms.TextBox()
        Me.lbl21txtayshmanopdno = New System.Windows.Forms.Label()
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmanualregno = New System.Windows.Forms.Label()
        Me.txtmobnofind = New System.Windows.Forms.TextBox()
        Me.lbl21txtmobnofind = New System.Windows.Forms.Label()
        Me.txtpatientfind = New System.Windows.Forms.TextBox()
        Me.lbl21txtpatientfind = New System.Windows.Forms.Label()
        Me.txtmanualregnofind = New System.Windows.Forms.TextBox()
        Me.lbl21txtmanualregnofind = New System.Windows.Forms.Label()
        Me.txtregnofind = New System.Windows.Forms.TextBox()
        Me.lbl21txtregnofind = New System.Windows.Forms.Label()
        Me.txtservicegroup = New System.Windows.Forms.TextBox()
        Me.lbl21txtservicegroup = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.txtservicename = New System.Windows.Forms.TextBox()
        Me.lbl21txtservicename = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.txtregmaxbillno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregmaxbillno = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtascno = New System.Windows.Forms.TextBox()
        Me.lbl21txtascno = New System.Windows.Forms.Label()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.lbladmittime = New System.Windows.Forms.Label()
        Me.cmbformatname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbformatname = New System.Windows.Forms.Label()
        Me.GroupBox5date = New System.Windows.Forms.GroupBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.lbl21txtage = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregno = New System.Windows.Forms.Label()
        Me.txtperson = New System.Windows.Forms.TextBox()
        Me.lbl21txtperson = New System.Windows.Forms.Label()
        Me.txtdoctorconsult = New System.Windows.Forms.TextBox()
        Me.lbl21txtdoctorconsult = New System.Windows.Forms.Label()
        Me.txtipdno = New System.Windows.Forms.TextBox()
        Me.lbl21txtipdno = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtcategory = New System.Windows.Forms.TextBox()
        Me.lbl21txtcategory = New System.Windows.Forms.Label()
        Me.txtpayment = New System.Windows.Forms.TextBox()
        Me.lbl21txtpayment = New System.Windows.Forms.Label()
        Me.txtparentname = New System.Windows.Forms.TextBox()
        Me.lbl21txtparentname = New System.Windows.Forms.Label()
        Me.cmbservicename = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbservicename = New System.Windows.Forms.Label()
        Me.cmbdoctorcons = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbdoctorcons = New System.Windows.Forms.Label()
        Me.txtcharge = New System.Windows.Forms.TextBox()
        Me.lbl21txtcharge = New System.Windows.Forms.Label()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.lbl21txtqty = New System.Windows.Forms.Label()
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.lbl21txtamount = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.btndelete = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.DataGridView1ipd = New System.Windows.Forms.DataGridView()
        Me.datetimepickerservicedt = New System.Windows.Forms.DateTimePicker()
        Me.lbl21datetimepickerservicedt = New System.Windows.Forms.Label()
        Me.cmbregno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbregno = New System.Windows.Forms.Label()
        Me.txtgender = New System.Windows.Forms.TextBox()
        Me.lbl21txtgender = New System.Windows.Forms.Label()
        Me.txtbed = New System.Windows.Forms.TextBox()
        Me.lbl21txtbed = New System.Windows.Forms.Label()
        Me.txtroomname = New System.Windows.Forms.TextBox()
        Me.lbl21txtroomname = New System.Windows.Forms.Label()
        Me.txtno = New System.Windows.Forms.Label()
        Me.txtamounttotal = New System.Windows.Forms.TextBox()
        Me.lbl21txtamounttotal = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.txttaxamt = New System.Windows.Forms.TextBox()
        Me.lbl21txttaxamt = New System.Windows.Forms.Label()
        Me.txttaxper = New System.Windows.Forms.TextBox()
        Me.lbl21txttaxper = New System.Windows.Forms.Label()
        Me.txttotaltaxamt = New System.Windows.Forms.TextBox()
        Me.lbl21txttotaltaxamt = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.cmbautoincrease = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbautoincrease = New System.Windows.Forms.Label()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView3testwise = New System.Windows.Forms.DataGridView()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.cmbipdno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbipdno = New System.Windows.Forms.Label()
        Me.cmbdoctor = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbdoctor = New System.Windows.Forms.Label()
        Me.GroupBox5date.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1ipd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3testwise, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(10, 23)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Details"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(180, 23)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = "Hide Details"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column14, Me.Column11, Me.Column12, Me.Column13})
        Me.DataGridView2.Location = New System.Drawing.Point(10, 648)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView2.TabIndex = 2
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(350, 23)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(160, 20)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = ""
        '
        'lbl21ComboBox3
        '
        Me.lbl21ComboBox3.AutoSize = True
        Me.lbl21ComboBox3.Location = New System.Drawing.Point(520, 9)
        Me.lbl21ComboBox3.Name = "lbl21ComboBox3"
        Me.lbl21ComboBox3.Text = "Diagnostic Group"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(520, 23)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox3.TabIndex = 4
        '
        'lbl21txtpay
        '
        Me.lbl21txtpay.AutoSize = True
        Me.lbl21txtpay.Location = New System.Drawing.Point(690, 9)
        Me.lbl21txtpay.Name = "lbl21txtpay"
        Me.lbl21txtpay.Text = "Pay"
        '
        'txtpay
        '
        Me.txtpay.Location = New System.Drawing.Point(690, 23)
        Me.txtpay.Name = "txtpay"
        Me.txtpay.Size = New System.Drawing.Size(160, 20)
        Me.txtpay.TabIndex = 5
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(860, 23)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(160, 20)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = ""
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
        Me.txtdues.TabIndex = 7
        '
        'chkreg
        '
        Me.chkreg.Location = New System.Drawing.Point(180, 68)
        Me.chkreg.Name = "chkreg"
        Me.chkreg.Size = New System.Drawing.Size(160, 20)
        Me.chkreg.TabIndex = 8
        Me.chkreg.Text = "Registration"
        Me.chkreg.UseVisualStyleBackColor = True
        '
        'chkroom
        '
        Me.chkroom.Location = New System.Drawing.Point(350, 68)
        Me.chkroom.Name = "chkroom"
        Me.chkroom.Size = New System.Drawing.Size(160, 20)
        Me.chkroom.TabIndex = 9
        Me.chkroom.Text = "Room"
        Me.chkroom.UseVisualStyleBackColor = True
        '
        'chksample
        '
        Me.chksample.Location = New System.Drawing.Point(520, 68)
        Me.chksample.Name = "chksample"
        Me.chksample.Size = New System.Drawing.Size(160, 20)
        Me.chksample.TabIndex = 10
        Me.chksample.Text = "Sample"
        Me.chksample.UseVisualStyleBackColor = True
        '
        'lbl21txtrecamt
        '
        Me.lbl21txtrecamt.AutoSize = True
        Me.lbl21txtrecamt.Location = New System.Drawing.Point(690, 54)
        Me.lbl21txtrecamt.Name = "lbl21txtrecamt"
        Me.lbl21txtrecamt.Text = "Received Amount"
        '
        'txtrecamt
        '
        Me.txtrecamt.Location = New System.Drawing.Point(690, 68)
        Me.txtrecamt.Name = "txtrecamt"
        Me.txtrecamt.Size = New System.Drawing.Size(160, 20)
        Me.txtrecamt.TabIndex = 11
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(860, 68)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox3.TabIndex = 12
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Visible = False
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(10, 113)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox4.TabIndex = 13
        Me.CheckBox4.Text = "Show Photo"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(520, 648)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 120)
        Me.PictureBox1.TabIndex = 14
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(180, 113)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox5.TabIndex = 15
        Me.CheckBox5.Text = "Edit Saved Quotation"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(350, 113)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox6.TabIndex = 16
        Me.CheckBox6.Text = "Package Setup"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'lbl21txtadmitdate
        '
        Me.lbl21txtadmitdate.AutoSize = True
        Me.lbl21txtadmitdate.Location = New System.Drawing.Point(520, 99)
        Me.lbl21txtadmitdate.Name = "lbl21txtadmitdate"
        Me.lbl21txtadmitdate.Text = "Admit Date"
        '
        'txtadmitdate
        '
        Me.txtadmitdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtadmitdate.Location = New System.Drawing.Point(520, 113)
        Me.txtadmitdate.Name = "txtadmitdate"
        Me.txtadmitdate.Size = New System.Drawing.Size(160, 20)
        Me.txtadmitdate.TabIndex = 17
        '
        'lbl21txtmobileno
        '
        Me.lbl21txtmobileno.AutoSize = True
        Me.lbl21txtmobileno.Location = New System.Drawing.Point(690, 99)
        Me.lbl21txtmobileno.Name = "lbl21txtmobileno"
        Me.lbl21txtmobileno.Text = "Mobile No"
        '
        'txtmobileno
        '
        Me.txtmobileno.Location = New System.Drawing.Point(690, 113)
        Me.txtmobileno.Name = "txtmobileno"
        Me.txtmobileno.Size = New System.Drawing.Size(160, 20)
        Me.txtmobileno.TabIndex = 18
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(860, 113)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox7.TabIndex = 19
        Me.CheckBox7.Text = "Register If New"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(10, 158)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox8.TabIndex = 20
        Me.CheckBox8.Text = "Package Setup"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(180, 158)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "Print"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'lbl21cmbrednoedit
        '
        Me.lbl21cmbrednoedit.AutoSize = True
        Me.lbl21cmbrednoedit.Location = New System.Drawing.Point(350, 144)
        Me.lbl21cmbrednoedit.Name = "lbl21cmbrednoedit"
        Me.lbl21cmbrednoedit.Text = "Reg Id"
        '
        'cmbrednoedit
        '
        Me.cmbrednoedit.FormattingEnabled = True
        Me.cmbrednoedit.Location = New System.Drawing.Point(350, 158)
        Me.cmbrednoedit.Name = "cmbrednoedit"
        Me.cmbrednoedit.Size = New System.Drawing.Size(160, 21)
        Me.cmbrednoedit.TabIndex = 22
        '
        'lbl21txtayshmanopdno
        '
        Me.lbl21txtayshmanopdno.AutoSize = True
        Me.lbl21txtayshmanopdno.Location = New System.Drawing.Point(520, 144)
        Me.lbl21txtayshmanopdno.Name = "lbl21txtayshmanopdno"
        Me.lbl21txtayshmanopdno.Text = "Ayushman Opd No"
        '
        'txtayshmanopdno
        '
        Me.txtayshmanopdno.Location = New System.Drawing.Point(520, 158)
        Me.txtayshmanopdno.Name = "txtayshmanopdno"
        Me.txtayshmanopdno.Size = New System.Drawing.Size(160, 20)
        Me.txtayshmanopdno.TabIndex = 23
        '
        'lbl21txtmanualregno
        '
        Me.lbl21txtmanualregno.AutoSize = True
        Me.lbl21txtmanualregno.Location = New System.Drawing.Point(690, 144)
        Me.lbl21txtmanualregno.Name = "lbl21txtmanualregno"
        Me.lbl21txtmanualregno.Text = "Manual Reg No"
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(690, 158)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregno.TabIndex = 24
        '
        'lbl21txtmobnofind
        '
        Me.lbl21txtmobnofind.AutoSize = True
        Me.lbl21txtmobnofind.Location = New System.Drawing.Point(860, 144)
        Me.lbl21txtmobnofind.Name = "lbl21txtmobnofind"
        Me.lbl21txtmobnofind.Text = "Mobile No Find"
        '
        'txtmobnofind
        '
        Me.txtmobnofind.Location = New System.Drawing.Point(860, 158)
        Me.txtmobnofind.Name = "txtmobnofind"
        Me.txtmobnofind.Size = New System.Drawing.Size(160, 20)
        Me.txtmobnofind.TabIndex = 25
        '
        'lbl21txtpatientfind
        '
        Me.lbl21txtpatientfind.AutoSize = True
        Me.lbl21txtpatientfind.Location = New System.Drawing.Point(10, 189)
        Me.lbl21txtpatientfind.Name = "lbl21txtpatientfind"
        Me.lbl21txtpatientfind.Text = "Patient Find"
        '
        'txtpatientfind
        '
        Me.txtpatientfind.Location = New System.Drawing.Point(10, 203)
        Me.txtpatientfind.Name = "txtpatientfind"
        Me.txtpatientfind.Size = New System.Drawing.Size(160, 20)
        Me.txtpatientfind.TabIndex = 26
        '
        'lbl21txtmanualregnofind
        '
        Me.lbl21txtmanualregnofind.AutoSize = True
        Me.lbl21txtmanualregnofind.Location = New System.Drawing.Point(180, 189)
        Me.lbl21txtmanualregnofind.Name = "lbl21txtmanualregnofind"
        Me.lbl21txtmanualregnofind.Text = "Manual Reg No Find"
        '
        'txtmanualregnofind
        '
        Me.txtmanualregnofind.Location = New System.Drawing.Point(180, 203)
        Me.txtmanualregnofind.Name = "txtmanualregnofind"
        Me.txtmanualregnofind.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregnofind.TabIndex = 27
        '
        'lbl21txtregnofind
        '
        Me.lbl21txtregnofind.AutoSize = True
        Me.lbl21txtregnofind.Location = New System.Drawing.Point(350, 189)
        Me.lbl21txtregnofind.Name = "lbl21txtregnofind"
        Me.lbl21txtregnofind.Text = "Reg No Find"
        '
        'txtregnofind
        '
        Me.txtregnofind.Location = New System.Drawing.Point(350, 203)
        Me.txtregnofind.Name = "txtregnofind"
        Me.txtregnofind.Size = New System.Drawing.Size(160, 20)
        Me.txtregnofind.TabIndex = 28
        '
        'lbl21txtservicegroup
        '
        Me.lbl21txtservicegroup.AutoSize = True
        Me.lbl21txtservicegroup.Location = New System.Drawing.Point(520, 189)
        Me.lbl21txtservicegroup.Name = "lbl21txtservicegroup"
        Me.lbl21txtservicegroup.Text = "Service Group"
        '
        'txtservicegroup
        '
        Me.txtservicegroup.Location = New System.Drawing.Point(520, 203)
        Me.txtservicegroup.Name = "txtservicegroup"
        Me.txtservicegroup.Size = New System.Drawing.Size(160, 20)
        Me.txtservicegroup.TabIndex = 29
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(690, 203)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 30
        Me.Button7.Text = "Update"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(860, 203)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 31
        '
        'lbl21txtservicename
        '
        Me.lbl21txtservicename.AutoSize = True
        Me.lbl21txtservicename.Location = New System.Drawing.Point(10, 234)
        Me.lbl21txtservicename.Name = "lbl21txtservicename"
        Me.lbl21txtservicename.Text = "Service Name"
        '
        'txtservicename
        '
        Me.txtservicename.Location = New System.Drawing.Point(10, 248)
        Me.txtservicename.Name = "txtservicename"
        Me.txtservicename.Size = New System.Drawing.Size(160, 20)
        Me.txtservicename.TabIndex = 32
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(180, 248)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1.TabIndex = 33
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(350, 248)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox9.TabIndex = 34
        Me.CheckBox9.Text = "Service List"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'lbl21txtregmaxbillno
        '
        Me.lbl21txtregmaxbillno.AutoSize = True
        Me.lbl21txtregmaxbillno.Location = New System.Drawing.Point(520, 234)
        Me.lbl21txtregmaxbillno.Name = "lbl21txtregmaxbillno"
        Me.lbl21txtregmaxbillno.Text = "Reg Bill No"
        '
        'txtregmaxbillno
        '
        Me.txtregmaxbillno.Location = New System.Drawing.Point(520, 248)
        Me.txtregmaxbillno.Name = "txtregmaxbillno"
        Me.txtregmaxbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtregmaxbillno.TabIndex = 35
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(690, 248)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1.TabIndex = 36
        '
        'lbl21txtascno
        '
        Me.lbl21txtascno.AutoSize = True
        Me.lbl21txtascno.Location = New System.Drawing.Point(860, 234)
        Me.lbl21txtascno.Name = "lbl21txtascno"
        Me.lbl21txtascno.Text = "Ascno"
        '
        'txtascno
        '
        Me.txtascno.Location = New System.Drawing.Point(860, 248)
        Me.txtascno.Name = "txtascno"
        Me.txtascno.Size = New System.Drawing.Size(160, 20)
        Me.txtascno.TabIndex = 37
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(10, 293)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox10.TabIndex = 38
        Me.CheckBox10.Text = "More Options"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(180, 293)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 25)
        Me.Button8.TabIndex = 39
        Me.Button8.Text = "WhatsApp Patient"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'lbladmittime
        '
        Me.lbladmittime.Location = New System.Drawing.Point(350, 293)
        Me.lbladmittime.Name = "lbladmittime"
        Me.lbladmittime.Size = New System.Drawing.Size(160, 20)
        Me.lbladmittime.TabIndex = 40
        Me.lbladmittime.Text = ""
        '
        'lbl21cmbformatname
        '
        Me.lbl21cmbformatname.AutoSize = True
        Me.lbl21cmbformatname.Location = New System.Drawing.Point(520, 279)
        Me.lbl21cmbformatname.Name = "lbl21cmbformatname"
        Me.lbl21cmbformatname.Text = "Format Name"
        '
        'cmbformatname
        '
        Me.cmbformatname.FormattingEnabled = True
        Me.cmbformatname.Location = New System.Drawing.Point(520, 293)
        Me.cmbformatname.Name = "cmbformatname"
        Me.cmbformatname.Size = New System.Drawing.Size(160, 21)
        Me.cmbformatname.TabIndex = 41
        '
        'GroupBox5date
        '
        Me.GroupBox5date.Location = New System.Drawing.Point(690, 648)
        Me.GroupBox5date.Name = "GroupBox5date"
        Me.GroupBox5date.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox5date.TabIndex = 42
        Me.GroupBox5date.Text = ""
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(690, 293)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(160, 25)
        Me.Button9.TabIndex = 43
        Me.Button9.Text = "Show"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3.Location = New System.Drawing.Point(860, 293)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker3.TabIndex = 44
        '
        'lbl21txtaddress
        '
        Me.lbl21txtaddress.AutoSize = True
        Me.lbl21txtaddress.Location = New System.Drawing.Point(10, 324)
        Me.lbl21txtaddress.Name = "lbl21txtaddress"
        Me.lbl21txtaddress.Text = "Address"
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(10, 338)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress.TabIndex = 45
        '
        'lbl21txtage
        '
        Me.lbl21txtage.AutoSize = True
        Me.lbl21txtage.Location = New System.Drawing.Point(180, 324)
        Me.lbl21txtage.Name = "lbl21txtage"
        Me.lbl21txtage.Text = "Age"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(180, 338)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 46
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(350, 324)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(350, 338)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 20)
        Me.txtname.TabIndex = 47
        '
        'lbl21txtregno
        '
        Me.lbl21txtregno.AutoSize = True
        Me.lbl21txtregno.Location = New System.Drawing.Point(520, 324)
        Me.lbl21txtregno.Name = "lbl21txtregno"
        Me.lbl21txtregno.Text = "Reg No"
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(520, 338)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 48
        '
        'lbl21txtperson
        '
        Me.lbl21txtperson.AutoSize = True
        Me.lbl21txtperson.Location = New System.Drawing.Point(690, 324)
        Me.lbl21txtperson.Name = "lbl21txtperson"
        Me.lbl21txtperson.Text = "Person"
        '
        'txtperson
        '
        Me.txtperson.Location = New System.Drawing.Point(690, 338)
        Me.txtperson.Name = "txtperson"
        Me.txtperson.Size = New System.Drawing.Size(160, 20)
        Me.txtperson.TabIndex = 49
        '
        'lbl21txtdoctorconsult
        '
        Me.lbl21txtdoctorconsult.AutoSize = True
        Me.lbl21txtdoctorconsult.Location = New System.Drawing.Point(860, 324)
        Me.lbl21txtdoctorconsult.Name = "lbl21txtdoctorconsult"
        Me.lbl21txtdoctorconsult.Text = "Doctorconsult"
        '
        'txtdoctorconsult
        '
        Me.txtdoctorconsult.Location = New System.Drawing.Point(860, 338)
        Me.txtdoctorconsult.Name = "txtdoctorconsult"
        Me.txtdoctorconsult.Size = New System.Drawing.Size(160, 20)
        Me.txtdoctorconsult.TabIndex = 50
        '
        'lbl21txtipdno
        '
        Me.lbl21txtipdno.AutoSize = True
        Me.lbl21txtipdno.Location = New System.Drawing.Point(10, 369)
        Me.lbl21txtipdno.Name = "lbl21txtipdno"
        Me.lbl21txtipdno.Text = "Reg Id"
        '
        'txtipdno
        '
        Me.txtipdno.Location = New System.Drawing.Point(10, 383)
        Me.txtipdno.Name = "txtipdno"
        Me.txtipdno.Size = New System.Drawing.Size(160, 20)
        Me.txtipdno.TabIndex = 51
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(180, 383)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(160, 20)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = ""
        '
        'lbl21txtcategory
        '
        Me.lbl21txtcategory.AutoSize = True
        Me.lbl21txtcategory.Location = New System.Drawing.Point(350, 369)
        Me.lbl21txtcategory.Name = "lbl21txtcategory"
        Me.lbl21txtcategory.Text = "Category"
        '
        'txtcategory
        '
        Me.txtcategory.Location = New System.Drawing.Point(350, 383)
        Me.txtcategory.Name = "txtcategory"
        Me.txtcategory.Size = New System.Drawing.Size(160, 20)
        Me.txtcategory.TabIndex = 53
        '
        'lbl21txtpayment
        '
        Me.lbl21txtpayment.AutoSize = True
        Me.lbl21txtpayment.Location = New System.Drawing.Point(520, 369)
        Me.lbl21txtpayment.Name = "lbl21txtpayment"
        Me.lbl21txtpayment.Text = "Payment"
        '
        'txtpayment
        '
        Me.txtpayment.Location = New System.Drawing.Point(520, 383)
        Me.txtpayment.Name = "txtpayment"
        Me.txtpayment.Size = New System.Drawing.Size(160, 20)
        Me.txtpayment.TabIndex = 54
        '
        'lbl21txtparentname
        '
        Me.lbl21txtparentname.AutoSize = True
        Me.lbl21txtparentname.Location = New System.Drawing.Point(690, 369)
        Me.lbl21txtparentname.Name = "lbl21txtparentname"
        Me.lbl21txtparentname.Text = "Parent Name"
        '
        'txtparentname
        '
        Me.txtparentname.Location = New System.Drawing.Point(690, 383)
        Me.txtparentname.Name = "txtparentname"
        Me.txtparentname.Size = New System.Drawing.Size(160, 20)
        Me.txtparentname.TabIndex = 55
        '
        'lbl21cmbservicename
        '
        Me.lbl21cmbservicename.AutoSize = True
        Me.lbl21cmbservicename.Location = New System.Drawing.Point(860, 369)
        Me.lbl21cmbservicename.Name = "lbl21cmbservicename"
        Me.lbl21cmbservicename.Text = "Diagnostic Name"
        '
        'cmbservicename
        '
        Me.cmbservicename.FormattingEnabled = True
        Me.cmbservicename.Location = New System.Drawing.Point(860, 383)
        Me.cmbservicename.Name = "cmbservicename"
        Me.cmbservicename.Size = New System.Drawing.Size(160, 21)
        Me.cmbservicename.TabIndex = 56
        '
        'lbl21cmbdoctorcons
        '
        Me.lbl21cmbdoctorcons.AutoSize = True
        Me.lbl21cmbdoctorcons.Location = New System.Drawing.Point(10, 414)
        Me.lbl21cmbdoctorcons.Name = "lbl21cmbdoctorcons"
        Me.lbl21cmbdoctorcons.Text = "Doctorcons"
        '
        'cmbdoctorcons
        '
        Me.cmbdoctorcons.FormattingEnabled = True
        Me.cmbdoctorcons.Location = New System.Drawing.Point(10, 428)
        Me.cmbdoctorcons.Name = "cmbdoctorcons"
        Me.cmbdoctorcons.Size = New System.Drawing.Size(160, 21)
        Me.cmbdoctorcons.TabIndex = 57
        '
        'lbl21txtcharge
        '
        Me.lbl21txtcharge.AutoSize = True
        Me.lbl21txtcharge.Location = New System.Drawing.Point(180, 414)
        Me.lbl21txtcharge.Name = "lbl21txtcharge"
        Me.lbl21txtcharge.Text = "Charge"
        '
        'txtcharge
        '
        Me.txtcharge.Location = New System.Drawing.Point(180, 428)
        Me.txtcharge.Name = "txtcharge"
        Me.txtcharge.Size = New System.Drawing.Size(160, 20)
        Me.txtcharge.TabIndex = 58
        '
        'lbl21txtqty
        '
        Me.lbl21txtqty.AutoSize = True
        Me.lbl21txtqty.Location = New System.Drawing.Point(350, 414)
        Me.lbl21txtqty.Name = "lbl21txtqty"
        Me.lbl21txtqty.Text = "Qty"
        '
        'txtqty
        '
        Me.txtqty.Location = New System.Drawing.Point(350, 428)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(160, 20)
        Me.txtqty.TabIndex = 59
        '
        'lbl21txtamount
        '
        Me.lbl21txtamount.AutoSize = True
        Me.lbl21txtamount.Location = New System.Drawing.Point(520, 414)
        Me.lbl21txtamount.Name = "lbl21txtamount"
        Me.lbl21txtamount.Text = "Amount"
        '
        'txtamount
        '
        Me.txtamount.Location = New System.Drawing.Point(520, 428)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.Size = New System.Drawing.Size(160, 20)
        Me.txtamount.TabIndex = 60
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(690, 428)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 61
        Me.Button3.Text = "Update"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'btndelete
        '
        Me.btndelete.Location = New System.Drawing.Point(860, 428)
        Me.btndelete.Name = "btndelete"
        Me.btndelete.Size = New System.Drawing.Size(160, 25)
        Me.btndelete.TabIndex = 62
        Me.btndelete.Text = "Delete"
        Me.btndelete.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 473)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 63
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(180, 473)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 64
        Me.Button5.Text = "Save"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'DataGridView1ipd
        '
        Me.DataGridView1ipd.AllowUserToAddRows = False
        Me.DataGridView1ipd.ColumnCount = 15
        Me.DataGridView1ipd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ipd.Location = New System.Drawing.Point(10, 838)
        Me.DataGridView1ipd.Name = "DataGridView1ipd"
        Me.DataGridView1ipd.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1ipd.TabIndex = 65
        '
        'lbl21datetimepickerservicedt
        '
        Me.lbl21datetimepickerservicedt.AutoSize = True
        Me.lbl21datetimepickerservicedt.Location = New System.Drawing.Point(350, 459)
        Me.lbl21datetimepickerservicedt.Name = "lbl21datetimepickerservicedt"
        Me.lbl21datetimepickerservicedt.Text = "Service Dt"
        '
        'datetimepickerservicedt
        '
        Me.datetimepickerservicedt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimepickerservicedt.Location = New System.Drawing.Point(350, 473)
        Me.datetimepickerservicedt.Name = "datetimepickerservicedt"
        Me.datetimepickerservicedt.Size = New System.Drawing.Size(160, 20)
        Me.datetimepickerservicedt.TabIndex = 66
        '
        'lbl21cmbregno
        '
        Me.lbl21cmbregno.AutoSize = True
        Me.lbl21cmbregno.Location = New System.Drawing.Point(520, 459)
        Me.lbl21cmbregno.Name = "lbl21cmbregno"
        Me.lbl21cmbregno.Text = "Reg Id"
        '
        'cmbregno
        '
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(520, 473)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbregno.TabIndex = 67
        '
        'lbl21txtgender
        '
        Me.lbl21txtgender.AutoSize = True
        Me.lbl21txtgender.Location = New System.Drawing.Point(690, 459)
        Me.lbl21txtgender.Name = "lbl21txtgender"
        Me.lbl21txtgender.Text = "Gender"
        '
        'txtgender
        '
        Me.txtgender.Location = New System.Drawing.Point(690, 473)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(160, 20)
        Me.txtgender.TabIndex = 68
        '
        'lbl21txtbed
        '
        Me.lbl21txtbed.AutoSize = True
        Me.lbl21txtbed.Location = New System.Drawing.Point(860, 459)
        Me.lbl21txtbed.Name = "lbl21txtbed"
        Me.lbl21txtbed.Text = "Bed"
        '
        'txtbed
        '
        Me.txtbed.Location = New System.Drawing.Point(860, 473)
        Me.txtbed.Name = "txtbed"
        Me.txtbed.Size = New System.Drawing.Size(160, 20)
        Me.txtbed.TabIndex = 69
        '
        'lbl21txtroomname
        '
        Me.lbl21txtroomname.AutoSize = True
        Me.lbl21txtroomname.Location = New System.Drawing.Point(10, 504)
        Me.lbl21txtroomname.Name = "lbl21txtroomname"
        Me.lbl21txtroomname.Text = "Room Name"
        '
        'txtroomname
        '
        Me.txtroomname.Location = New System.Drawing.Point(10, 518)
        Me.txtroomname.Name = "txtroomname"
        Me.txtroomname.Size = New System.Drawing.Size(160, 20)
        Me.txtroomname.TabIndex = 70
        '
        'txtno
        '
        Me.txtno.Location = New System.Drawing.Point(180, 518)
        Me.txtno.Name = "txtno"
        Me.txtno.Size = New System.Drawing.Size(160, 20)
        Me.txtno.TabIndex = 71
        Me.txtno.Text = ""
        '
        'lbl21txtamounttotal
        '
        Me.lbl21txtamounttotal.AutoSize = True
        Me.lbl21txtamounttotal.Location = New System.Drawing.Point(350, 504)
        Me.lbl21txtamounttotal.Name = "lbl21txtamounttotal"
        Me.lbl21txtamounttotal.Text = "Amount Total"
        '
        'txtamounttotal
        '
        Me.txtamounttotal.Location = New System.Drawing.Point(350, 518)
        Me.txtamounttotal.Name = "txtamounttotal"
        Me.txtamounttotal.Size = New System.Drawing.Size(160, 20)
        Me.txtamounttotal.TabIndex = 72
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(520, 838)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox2.TabIndex = 73
        Me.GroupBox2.Text = "Details"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(520, 518)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker2.TabIndex = 74
        '
        'lbl21txttaxamt
        '
        Me.lbl21txttaxamt.AutoSize = True
        Me.lbl21txttaxamt.Location = New System.Drawing.Point(690, 504)
        Me.lbl21txttaxamt.Name = "lbl21txttaxamt"
        Me.lbl21txttaxamt.Text = "Tax Amount"
        '
        'txttaxamt
        '
        Me.txttaxamt.Location = New System.Drawing.Point(690, 518)
        Me.txttaxamt.Name = "txttaxamt"
        Me.txttaxamt.Size = New System.Drawing.Size(160, 20)
        Me.txttaxamt.TabIndex = 75
        '
        'lbl21txttaxper
        '
        Me.lbl21txttaxper.AutoSize = True
        Me.lbl21txttaxper.Location = New System.Drawing.Point(860, 504)
        Me.lbl21txttaxper.Name = "lbl21txttaxper"
        Me.lbl21txttaxper.Text = "Tax %"
        '
        'txttaxper
        '
        Me.txttaxper.Location = New System.Drawing.Point(860, 518)
        Me.txttaxper.Name = "txttaxper"
        Me.txttaxper.Size = New System.Drawing.Size(160, 20)
        Me.txttaxper.TabIndex = 76
        '
        'lbl21txttotaltaxamt
        '
        Me.lbl21txttotaltaxamt.AutoSize = True
        Me.lbl21txttotaltaxamt.Location = New System.Drawing.Point(10, 549)
        Me.lbl21txttotaltaxamt.Name = "lbl21txttotaltaxamt"
        Me.lbl21txttotaltaxamt.Text = "Total Tax Amount"
        '
        'txttotaltaxamt
        '
        Me.txttotaltaxamt.Location = New System.Drawing.Point(10, 563)
        Me.txttotaltaxamt.Name = "txttotaltaxamt"
        Me.txttotaltaxamt.Size = New System.Drawing.Size(160, 20)
        Me.txttotaltaxamt.TabIndex = 77
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(180, 563)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(160, 20)
        Me.Label41.TabIndex = 78
        Me.Label41.Text = ""
        '
        'lbl21cmbautoincrease
        '
        Me.lbl21cmbautoincrease.AutoSize = True
        Me.lbl21cmbautoincrease.Location = New System.Drawing.Point(350, 549)
        Me.lbl21cmbautoincrease.Name = "lbl21cmbautoincrease"
        Me.lbl21cmbautoincrease.Text = "Autoincrease"
        '
        'cmbautoincrease
        '
        Me.cmbautoincrease.FormattingEnabled = True
        Me.cmbautoincrease.Location = New System.Drawing.Point(350, 563)
        Me.cmbautoincrease.Name = "cmbautoincrease"
        Me.cmbautoincrease.Size = New System.Drawing.Size(160, 21)
        Me.cmbautoincrease.TabIndex = 79
        '
        'Column6
        '
        Me.Column6.HeaderText = "Column6"
        Me.Column6.Name = "Column6"
        '
        'DataGridView3testwise
        '
        Me.DataGridView3testwise.AllowUserToAddRows = False
        Me.DataGridView3testwise.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3testwise.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column17, Me.Column18, Me.Column16, Me.Column15, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn4})
        Me.DataGridView3testwise.Location = New System.Drawing.Point(10, 1028)
        Me.DataGridView3testwise.Name = "DataGridView3testwise"
        Me.DataGridView3testwise.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView3testwise.TabIndex = 80
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.ColumnCount = 7
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Location = New System.Drawing.Point(520, 1028)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView4.TabIndex = 81
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(520, 563)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(160, 25)
        Me.Button10.TabIndex = 82
        Me.Button10.Text = "Update"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(690, 563)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox2.TabIndex = 83
        Me.CheckBox2.Text = "Date-wise Update"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Column14
        '
        Me.Column14.HeaderText = "Column14"
        Me.Column14.Name = "Column14"
        '
        'Column11
        '
        Me.Column11.HeaderText = "Column11"
        Me.Column11.Name = "Column11"
        '
        'Column12
        '
        Me.Column12.HeaderText = "Column12"
        Me.Column12.Name = "Column12"
        '
        'Column13
        '
        Me.Column13.HeaderText = "Column13"
        Me.Column13.Name = "Column13"
        '
        'Column17
        '
        Me.Column17.HeaderText = "Column17"
        Me.Column17.Name = "Column17"
        '
        'Column18
        '
        Me.Column18.HeaderText = "Column18"
        Me.Column18.Name = "Column18"
        '
        'Column16
        '
        Me.Column16.HeaderText = "Column16"
        Me.Column16.Name = "Column16"
        '
        'Column15
        '
        Me.Column15.HeaderText = "Column15"
        Me.Column15.Name = "Column15"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(860, 563)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 84
        Me.Button4.Text = "Button4"
        Me.Button4.Visible = False
        Me.Button4.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 1218)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 85
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(10, 608)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 86
        Me.ComboBox1.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(180, 608)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox2.TabIndex = 87
        Me.ComboBox2.Visible = False
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(350, 608)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox4.TabIndex = 88
        Me.ComboBox4.Visible = False
        '
        'lbl21cmbipdno
        '
        Me.lbl21cmbipdno.AutoSize = True
        Me.lbl21cmbipdno.Location = New System.Drawing.Point(520, 594)
        Me.lbl21cmbipdno.Name = "lbl21cmbipdno"
        Me.lbl21cmbipdno.Text = "Ipd No"
        Me.lbl21cmbipdno.Visible = False
        '
        'cmbipdno
        '
        Me.cmbipdno.FormattingEnabled = True
        Me.cmbipdno.Location = New System.Drawing.Point(520, 608)
        Me.cmbipdno.Name = "cmbipdno"
        Me.cmbipdno.Size = New System.Drawing.Size(160, 21)
        Me.cmbipdno.TabIndex = 89
        Me.cmbipdno.Visible = False
        '
        'lbl21cmbdoctor
        '
        Me.lbl21cmbdoctor.AutoSize = True
        Me.lbl21cmbdoctor.Location = New System.Drawing.Point(690, 594)
        Me.lbl21cmbdoctor.Name = "lbl21cmbdoctor"
        Me.lbl21cmbdoctor.Text = "Doctor"
        Me.lbl21cmbdoctor.Visible = False
        '
        'cmbdoctor
        '
        Me.cmbdoctor.FormattingEnabled = True
        Me.cmbdoctor.Location = New System.Drawing.Point(690, 608)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(160, 21)
        Me.cmbdoctor.TabIndex = 90
        Me.cmbdoctor.Visible = False
        '
        'ipdservicequatation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 910)
        Me.Controls.Add(Me.cmbdoctor)
        Me.Controls.Add(Me.lbl21cmbdoctor)
        Me.Controls.Add(Me.cmbipdno)
        Me.Controls.Add(Me.lbl21cmbipdno)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.DataGridView4)
        Me.Controls.Add(Me.DataGridView3testwise)
        Me.Controls.Add(Me.cmbautoincrease)
        Me.Controls.Add(Me.lbl21cmbautoincrease)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.txttotaltaxamt)
        Me.Controls.Add(Me.lbl21txttotaltaxamt)
        Me.Controls.Add(Me.txttaxper)
        Me.Controls.Add(Me.lbl21txttaxper)
        Me.Controls.Add(Me.txttaxamt)
        Me.Controls.Add(Me.lbl21txttaxamt)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtamounttotal)
        Me.Controls.Add(Me.lbl21txtamounttotal)
        Me.Controls.Add(Me.txtno)
        Me.Controls.Add(Me.txtroomname)
        Me.Controls.Add(Me.lbl21txtroomname)
        Me.Controls.Add(Me.txtbed)
        Me.Controls.Add(Me.lbl21txtbed)
        Me.Controls.Add(Me.txtgender)
        Me.Controls.Add(Me.lbl21txtgender)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.lbl21cmbregno)
        Me.Controls.Add(Me.datetimepickerservicedt)
        Me.Controls.Add(Me.lbl21datetimepickerservicedt)
        Me.Controls.Add(Me.DataGridView1ipd)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btndelete)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.txtamount)
        Me.Controls.Add(Me.lbl21txtamount)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.lbl21txtqty)
        Me.Controls.Add(Me.txtcharge)
        Me.Controls.Add(Me.lbl21txtcharge)
        Me.Controls.Add(Me.cmbdoctorcons)
        Me.Controls.Add(Me.lbl21cmbdoctorcons)
        Me.Controls.Add(Me.cmbservicename)
        Me.Controls.Add(Me.lbl21cmbservicename)
        Me.Controls.Add(Me.txtparentname)
        Me.Controls.Add(Me.lbl21txtparentname)
        Me.Controls.Add(Me.txtpayment)
        Me.Controls.Add(Me.lbl21txtpayment)
        Me.Controls.Add(Me.txtcategory)
        Me.Controls.Add(Me.lbl21txtcategory)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtipdno)
        Me.Controls.Add(Me.lbl21txtipdno)
        Me.Controls.Add(Me.txtdoctorconsult)
        Me.Controls.Add(Me.lbl21txtdoctorconsult)
        Me.Controls.Add(Me.txtperson)
        Me.Controls.Add(Me.lbl21txtperson)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.lbl21txtregno)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.lbl21txtage)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.lbl21txtaddress)
        Me.Controls.Add(Me.DateTimePicker3)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.GroupBox5date)
        Me.Controls.Add(Me.cmbformatname)
        Me.Controls.Add(Me.lbl21cmbformatname)
        Me.Controls.Add(Me.lbladmittime)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.txtascno)
        Me.Controls.Add(Me.lbl21txtascno)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtregmaxbillno)
        Me.Controls.Add(Me.lbl21txtregmaxbillno)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.txtservicename)
        Me.Controls.Add(Me.lbl21txtservicename)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.txtservicegroup)
        Me.Controls.Add(Me.lbl21txtservicegroup)
        Me.Controls.Add(Me.txtregnofind)
        Me.Controls.Add(Me.lbl21txtregnofind)
        Me.Controls.Add(Me.txtmanualregnofind)
        Me.Controls.Add(Me.lbl21txtmanualregnofind)
        Me.Controls.Add(Me.txtpatientfind)
        Me.Controls.Add(Me.lbl21txtpatientfind)
        Me.Controls.Add(Me.txtmobnofind)
        Me.Controls.Add(Me.lbl21txtmobnofind)
        Me.Controls.Add(Me.txtmanualregno)
        Me.Controls.Add(Me.lbl21txtmanualregno)
        Me.Controls.Add(Me.txtayshmanopdno)
        Me.Controls.Add(Me.lbl21txtayshmanopdno)
        Me.Controls.Add(Me.cmbrednoedit)
        Me.Controls.Add(Me.lbl21cmbrednoedit)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.txtmobileno)
        Me.Controls.Add(Me.lbl21txtmobileno)
        Me.Controls.Add(Me.txtadmitdate)
        Me.Controls.Add(Me.lbl21txtadmitdate)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.txtrecamt)
        Me.Controls.Add(Me.lbl21txtrecamt)
        Me.Controls.Add(Me.chksample)
        Me.Controls.Add(Me.chkroom)
        Me.Controls.Add(Me.chkreg)
        Me.Controls.Add(Me.txtdues)
        Me.Controls.Add(Me.lbl21txtdues)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.txtpay)
        Me.Controls.Add(Me.lbl21txtpay)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.lbl21ComboBox3)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.CheckBox1)
        Me.Name = "ipdservicequatation"
        Me.Text = "ipdservicequatation"
        Me.GroupBox5date.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1ipd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3testwise, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21ComboBox3 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdues As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrecamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtadmitdate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmobileno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrednoedit As System.Windows.Forms.Label
    Friend WithEvents lbl21txtayshmanopdno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmanualregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmobnofind As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpatientfind As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmanualregnofind As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregnofind As System.Windows.Forms.Label
    Friend WithEvents lbl21txtservicegroup As System.Windows.Forms.Label
    Friend WithEvents lbl21txtservicename As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregmaxbillno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtascno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbformatname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress As System.Windows.Forms.Label
    Friend WithEvents lbl21txtage As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtperson As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdoctorconsult As System.Windows.Forms.Label
    Friend WithEvents lbl21txtipdno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcategory As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpayment As System.Windows.Forms.Label
    Friend WithEvents lbl21txtparentname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbservicename As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbdoctorcons As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcharge As System.Windows.Forms.Label
    Friend WithEvents lbl21txtqty As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamount As System.Windows.Forms.Label
    Friend WithEvents lbl21datetimepickerservicedt As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtgender As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbed As System.Windows.Forms.Label
    Friend WithEvents lbl21txtroomname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamounttotal As System.Windows.Forms.Label
    Friend WithEvents lbl21txttaxamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txttaxper As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotaltaxamt As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbautoincrease As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbipdno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbdoctor As System.Windows.Forms.Label

    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbipdno As System.Windows.Forms.ComboBox
    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
End Class
