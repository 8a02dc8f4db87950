<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ipdserviceentrydatewise
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.DataGridView3testwise = New System.Windows.Forms.DataGridView()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.txtpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtpay = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtdues = New System.Windows.Forms.TextBox()
        Me.lbl21txtdues = New System.Windows.Forms.Label()
        Me.chkreg = New System.Windows.Forms.CheckBox()
        Me.chkroom = New System.Windows.Forms.CheckBox()
        Me.chksample = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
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
        Me.Label34 = New System.Windows.Forms.Label()
        Me.cmbrednoedit = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrednoedit = New System.Windows.Forms.Label()
        Me.txtayshmanopdno = New System.Windows.Forms.TextBox()
        Me.lbl21txtayshmanopdno = New System.Windows.Forms.Label()
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmanualregno = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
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
        Me.Button3 = New System.Windows.Forms.Button()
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
        Me.txtservicename = New System.Windows.Forms.TextBox()
        Me.lbl21txtservicename = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.txtregmaxbillno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregmaxbillno = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtascno = New System.Windows.Forms.TextBox()
        Me.lbl21txtascno = New System.Windows.Forms.Label()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.lbladmittime = New System.Windows.Forms.Label()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmbdoctor = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbdoctor = New System.Windows.Forms.Label()
        Me.cmbipdno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbipdno = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.btndelete = New System.Windows.Forms.Button()
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.lbl21txtamount = New System.Windows.Forms.Label()
        Me.txtcharge = New System.Windows.Forms.TextBox()
        Me.lbl21txtcharge = New System.Windows.Forms.Label()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.lbl21txtqty = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3testwise, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1ipd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnCount = 4
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(10, 603)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView2.TabIndex = 0
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(10, 23)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(160, 20)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Patient Discharged"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(180, 23)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(160, 20)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "IPD Service Entered"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(350, 23)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox3.TabIndex = 3
        '
        'DataGridView3testwise
        '
        Me.DataGridView3testwise.AllowUserToAddRows = False
        Me.DataGridView3testwise.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3testwise.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column19, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.Column21})
        Me.DataGridView3testwise.Location = New System.Drawing.Point(520, 603)
        Me.DataGridView3testwise.Name = "DataGridView3testwise"
        Me.DataGridView3testwise.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView3testwise.TabIndex = 4
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.Column15, Me.Column16, Me.Column18, Me.Column17, Me.Column14, Me.Column11, Me.Column12, Me.Column13})
        Me.DataGridView4.Location = New System.Drawing.Point(10, 793)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView4.TabIndex = 5
        '
        'lbl21txtpay
        '
        Me.lbl21txtpay.AutoSize = True
        Me.lbl21txtpay.Location = New System.Drawing.Point(520, 9)
        Me.lbl21txtpay.Name = "lbl21txtpay"
        Me.lbl21txtpay.Text = "Pay"
        '
        'txtpay
        '
        Me.txtpay.Location = New System.Drawing.Point(520, 23)
        Me.txtpay.Name = "txtpay"
        Me.txtpay.Size = New System.Drawing.Size(160, 20)
        Me.txtpay.TabIndex = 6
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(690, 23)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(160, 20)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = ""
        '
        'lbl21txtdues
        '
        Me.lbl21txtdues.AutoSize = True
        Me.lbl21txtdues.Location = New System.Drawing.Point(860, 9)
        Me.lbl21txtdues.Name = "lbl21txtdues"
        Me.lbl21txtdues.Text = "Dues"
        '
        'txtdues
        '
        Me.txtdues.Location = New System.Drawing.Point(860, 23)
        Me.txtdues.Name = "txtdues"
        Me.txtdues.Size = New System.Drawing.Size(160, 20)
        Me.txtdues.TabIndex = 8
        '
        'chkreg
        '
        Me.chkreg.Location = New System.Drawing.Point(10, 68)
        Me.chkreg.Name = "chkreg"
        Me.chkreg.Size = New System.Drawing.Size(160, 20)
        Me.chkreg.TabIndex = 9
        Me.chkreg.Text = "Registration"
        Me.chkreg.UseVisualStyleBackColor = True
        '
        'chkroom
        '
        Me.chkroom.Location = New System.Drawing.Point(180, 68)
        Me.chkroom.Name = "chkroom"
        Me.chkroom.Size = New System.Drawing.Size(160, 20)
        Me.chkroom.TabIndex = 10
        Me.chkroom.Text = "Room"
        Me.chkroom.UseVisualStyleBackColor = True
        '
        'chksample
        '
        Me.chksample.Location = New System.Drawing.Point(350, 68)
        Me.chksample.Name = "chksample"
        Me.chksample.Size = New System.Drawing.Size(160, 20)
        Me.chksample.TabIndex = 11
        Me.chksample.Text = "Sample"
        Me.chksample.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(520, 68)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox2.TabIndex = 12
        Me.CheckBox2.Text = "Test-wise List"
        Me.CheckBox2.UseVisualStyleBackColor = True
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
        Me.txtrecamt.TabIndex = 13
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(860, 68)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox3.TabIndex = 14
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Visible = False
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(10, 113)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox4.TabIndex = 15
        Me.CheckBox4.Text = "Show Photo"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(520, 793)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 120)
        Me.PictureBox1.TabIndex = 16
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(180, 113)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox5.TabIndex = 17
        Me.CheckBox5.Text = "Edit Saved Bill"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(350, 113)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox6.TabIndex = 18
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
        Me.txtadmitdate.TabIndex = 19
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
        Me.txtmobileno.TabIndex = 20
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(860, 113)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox7.TabIndex = 21
        Me.CheckBox7.Text = ""
        Me.CheckBox7.Visible = False
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(10, 158)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox8.TabIndex = 22
        Me.CheckBox8.Text = "Package Setup"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(180, 158)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "Print"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(350, 158)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(160, 20)
        Me.Label34.TabIndex = 24
        Me.Label34.Text = ""
        '
        'lbl21cmbrednoedit
        '
        Me.lbl21cmbrednoedit.AutoSize = True
        Me.lbl21cmbrednoedit.Location = New System.Drawing.Point(520, 144)
        Me.lbl21cmbrednoedit.Name = "lbl21cmbrednoedit"
        Me.lbl21cmbrednoedit.Text = "Reg No (Edit)"
        '
        'cmbrednoedit
        '
        Me.cmbrednoedit.FormattingEnabled = True
        Me.cmbrednoedit.Location = New System.Drawing.Point(520, 158)
        Me.cmbrednoedit.Name = "cmbrednoedit"
        Me.cmbrednoedit.Size = New System.Drawing.Size(160, 21)
        Me.cmbrednoedit.TabIndex = 25
        '
        'lbl21txtayshmanopdno
        '
        Me.lbl21txtayshmanopdno.AutoSize = True
        Me.lbl21txtayshmanopdno.Location = New System.Drawing.Point(690, 144)
        Me.lbl21txtayshmanopdno.Name = "lbl21txtayshmanopdno"
        Me.lbl21txtayshmanopdno.Text = "Ayushman Opd No"
        '
        'txtayshmanopdno
        '
        Me.txtayshmanopdno.Location = New System.Drawing.Point(690, 158)
        Me.txtayshmanopdno.Name = "txtayshmanopdno"
        Me.txtayshmanopdno.Size = New System.Drawing.Size(160, 20)
        Me.txtayshmanopdno.TabIndex = 26
        '
        'lbl21txtmanualregno
        '
        Me.lbl21txtmanualregno.AutoSize = True
        Me.lbl21txtmanualregno.Location = New System.Drawing.Point(860, 144)
        Me.lbl21txtmanualregno.Name = "lbl21txtmanualregno"
        Me.lbl21txtmanualregno.Text = "Manual Reg No"
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(860, 158)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregno.TabIndex = 27
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(10, 203)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 28
        Me.Button4.Text = "Open Patient Receipt"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'lbl21txtmobnofind
        '
        Me.lbl21txtmobnofind.AutoSize = True
        Me.lbl21txtmobnofind.Location = New System.Drawing.Point(180, 189)
        Me.lbl21txtmobnofind.Name = "lbl21txtmobnofind"
        Me.lbl21txtmobnofind.Text = "Mobile No Find"
        '
        'txtmobnofind
        '
        Me.txtmobnofind.Location = New System.Drawing.Point(180, 203)
        Me.txtmobnofind.Name = "txtmobnofind"
        Me.txtmobnofind.Size = New System.Drawing.Size(160, 20)
        Me.txtmobnofind.TabIndex = 29
        '
        'lbl21txtpatientfind
        '
        Me.lbl21txtpatientfind.AutoSize = True
        Me.lbl21txtpatientfind.Location = New System.Drawing.Point(350, 189)
        Me.lbl21txtpatientfind.Name = "lbl21txtpatientfind"
        Me.lbl21txtpatientfind.Text = "Patient Find"
        '
        'txtpatientfind
        '
        Me.txtpatientfind.Location = New System.Drawing.Point(350, 203)
        Me.txtpatientfind.Name = "txtpatientfind"
        Me.txtpatientfind.Size = New System.Drawing.Size(160, 20)
        Me.txtpatientfind.TabIndex = 30
        '
        'lbl21txtmanualregnofind
        '
        Me.lbl21txtmanualregnofind.AutoSize = True
        Me.lbl21txtmanualregnofind.Location = New System.Drawing.Point(520, 189)
        Me.lbl21txtmanualregnofind.Name = "lbl21txtmanualregnofind"
        Me.lbl21txtmanualregnofind.Text = "Manual Reg No Find"
        '
        'txtmanualregnofind
        '
        Me.txtmanualregnofind.Location = New System.Drawing.Point(520, 203)
        Me.txtmanualregnofind.Name = "txtmanualregnofind"
        Me.txtmanualregnofind.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregnofind.TabIndex = 31
        '
        'lbl21txtregnofind
        '
        Me.lbl21txtregnofind.AutoSize = True
        Me.lbl21txtregnofind.Location = New System.Drawing.Point(690, 189)
        Me.lbl21txtregnofind.Name = "lbl21txtregnofind"
        Me.lbl21txtregnofind.Text = "Reg No Find"
        '
        'txtregnofind
        '
        Me.txtregnofind.Location = New System.Drawing.Point(690, 203)
        Me.txtregnofind.Name = "txtregnofind"
        Me.txtregnofind.Size = New System.Drawing.Size(160, 20)
        Me.txtregnofind.TabIndex = 32
        '
        'lbl21txtservicegroup
        '
        Me.lbl21txtservicegroup.AutoSize = True
        Me.lbl21txtservicegroup.Location = New System.Drawing.Point(860, 189)
        Me.lbl21txtservicegroup.Name = "lbl21txtservicegroup"
        Me.lbl21txtservicegroup.Text = "Service Group"
        '
        'txtservicegroup
        '
        Me.txtservicegroup.Location = New System.Drawing.Point(860, 203)
        Me.txtservicegroup.Name = "txtservicegroup"
        Me.txtservicegroup.Size = New System.Drawing.Size(160, 20)
        Me.txtservicegroup.TabIndex = 33
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(10, 248)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 34
        Me.Button7.Text = "Update"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(180, 248)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 35
        Me.TextBox2.Visible = False
        '
        'lbl21txtaddress
        '
        Me.lbl21txtaddress.AutoSize = True
        Me.lbl21txtaddress.Location = New System.Drawing.Point(350, 234)
        Me.lbl21txtaddress.Name = "lbl21txtaddress"
        Me.lbl21txtaddress.Text = "Address"
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(350, 248)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress.TabIndex = 36
        '
        'lbl21txtage
        '
        Me.lbl21txtage.AutoSize = True
        Me.lbl21txtage.Location = New System.Drawing.Point(520, 234)
        Me.lbl21txtage.Name = "lbl21txtage"
        Me.lbl21txtage.Text = "Age"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(520, 248)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 37
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(690, 234)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(690, 248)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 20)
        Me.txtname.TabIndex = 38
        '
        'lbl21txtregno
        '
        Me.lbl21txtregno.AutoSize = True
        Me.lbl21txtregno.Location = New System.Drawing.Point(860, 234)
        Me.lbl21txtregno.Name = "lbl21txtregno"
        Me.lbl21txtregno.Text = "Reg Id"
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(860, 248)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 39
        '
        'lbl21txtperson
        '
        Me.lbl21txtperson.AutoSize = True
        Me.lbl21txtperson.Location = New System.Drawing.Point(10, 279)
        Me.lbl21txtperson.Name = "lbl21txtperson"
        Me.lbl21txtperson.Text = "Person"
        '
        'txtperson
        '
        Me.txtperson.Location = New System.Drawing.Point(10, 293)
        Me.txtperson.Name = "txtperson"
        Me.txtperson.Size = New System.Drawing.Size(160, 20)
        Me.txtperson.TabIndex = 40
        '
        'lbl21txtdoctorconsult
        '
        Me.lbl21txtdoctorconsult.AutoSize = True
        Me.lbl21txtdoctorconsult.Location = New System.Drawing.Point(180, 279)
        Me.lbl21txtdoctorconsult.Name = "lbl21txtdoctorconsult"
        Me.lbl21txtdoctorconsult.Text = "Doctor Consult"
        '
        'txtdoctorconsult
        '
        Me.txtdoctorconsult.Location = New System.Drawing.Point(180, 293)
        Me.txtdoctorconsult.Name = "txtdoctorconsult"
        Me.txtdoctorconsult.Size = New System.Drawing.Size(160, 20)
        Me.txtdoctorconsult.TabIndex = 41
        '
        'lbl21txtipdno
        '
        Me.lbl21txtipdno.AutoSize = True
        Me.lbl21txtipdno.Location = New System.Drawing.Point(350, 279)
        Me.lbl21txtipdno.Name = "lbl21txtipdno"
        Me.lbl21txtipdno.Text = "Reg Id"
        '
        'txtipdno
        '
        Me.txtipdno.Location = New System.Drawing.Point(350, 293)
        Me.txtipdno.Name = "txtipdno"
        Me.txtipdno.Size = New System.Drawing.Size(160, 20)
        Me.txtipdno.TabIndex = 42
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(520, 293)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(160, 20)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = ""
        '
        'lbl21txtcategory
        '
        Me.lbl21txtcategory.AutoSize = True
        Me.lbl21txtcategory.Location = New System.Drawing.Point(690, 279)
        Me.lbl21txtcategory.Name = "lbl21txtcategory"
        Me.lbl21txtcategory.Text = "Category"
        '
        'txtcategory
        '
        Me.txtcategory.Location = New System.Drawing.Point(690, 293)
        Me.txtcategory.Name = "txtcategory"
        Me.txtcategory.Size = New System.Drawing.Size(160, 20)
        Me.txtcategory.TabIndex = 44
        '
        'lbl21txtpayment
        '
        Me.lbl21txtpayment.AutoSize = True
        Me.lbl21txtpayment.Location = New System.Drawing.Point(860, 279)
        Me.lbl21txtpayment.Name = "lbl21txtpayment"
        Me.lbl21txtpayment.Text = "Payment"
        '
        'txtpayment
        '
        Me.txtpayment.Location = New System.Drawing.Point(860, 293)
        Me.txtpayment.Name = "txtpayment"
        Me.txtpayment.Size = New System.Drawing.Size(160, 20)
        Me.txtpayment.TabIndex = 45
        '
        'lbl21txtparentname
        '
        Me.lbl21txtparentname.AutoSize = True
        Me.lbl21txtparentname.Location = New System.Drawing.Point(10, 324)
        Me.lbl21txtparentname.Name = "lbl21txtparentname"
        Me.lbl21txtparentname.Text = "Parent Name"
        '
        'txtparentname
        '
        Me.txtparentname.Location = New System.Drawing.Point(10, 338)
        Me.txtparentname.Name = "txtparentname"
        Me.txtparentname.Size = New System.Drawing.Size(160, 20)
        Me.txtparentname.TabIndex = 46
        '
        'lbl21cmbservicename
        '
        Me.lbl21cmbservicename.AutoSize = True
        Me.lbl21cmbservicename.Location = New System.Drawing.Point(180, 324)
        Me.lbl21cmbservicename.Name = "lbl21cmbservicename"
        Me.lbl21cmbservicename.Text = "Diagnostic Name"
        '
        'cmbservicename
        '
        Me.cmbservicename.FormattingEnabled = True
        Me.cmbservicename.Location = New System.Drawing.Point(180, 338)
        Me.cmbservicename.Name = "cmbservicename"
        Me.cmbservicename.Size = New System.Drawing.Size(160, 21)
        Me.cmbservicename.TabIndex = 47
        '
        'lbl21cmbdoctorcons
        '
        Me.lbl21cmbdoctorcons.AutoSize = True
        Me.lbl21cmbdoctorcons.Location = New System.Drawing.Point(350, 324)
        Me.lbl21cmbdoctorcons.Name = "lbl21cmbdoctorcons"
        Me.lbl21cmbdoctorcons.Text = "Consulting Doctor"
        '
        'cmbdoctorcons
        '
        Me.cmbdoctorcons.FormattingEnabled = True
        Me.cmbdoctorcons.Location = New System.Drawing.Point(350, 338)
        Me.cmbdoctorcons.Name = "cmbdoctorcons"
        Me.cmbdoctorcons.Size = New System.Drawing.Size(160, 21)
        Me.cmbdoctorcons.TabIndex = 48
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(520, 338)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 49
        Me.Button3.Text = "Update"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(690, 338)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 50
        Me.Button5.Text = "Button5"
        Me.Button5.Visible = False
        Me.Button5.UseVisualStyleBackColor = True
        '
        'DataGridView1ipd
        '
        Me.DataGridView1ipd.AllowUserToAddRows = False
        Me.DataGridView1ipd.ColumnCount = 13
        Me.DataGridView1ipd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ipd.Location = New System.Drawing.Point(10, 983)
        Me.DataGridView1ipd.Name = "DataGridView1ipd"
        Me.DataGridView1ipd.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1ipd.TabIndex = 51
        '
        'lbl21datetimepickerservicedt
        '
        Me.lbl21datetimepickerservicedt.AutoSize = True
        Me.lbl21datetimepickerservicedt.Location = New System.Drawing.Point(860, 324)
        Me.lbl21datetimepickerservicedt.Name = "lbl21datetimepickerservicedt"
        Me.lbl21datetimepickerservicedt.Text = "Service Dt"
        '
        'datetimepickerservicedt
        '
        Me.datetimepickerservicedt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimepickerservicedt.Location = New System.Drawing.Point(860, 338)
        Me.datetimepickerservicedt.Name = "datetimepickerservicedt"
        Me.datetimepickerservicedt.Size = New System.Drawing.Size(160, 20)
        Me.datetimepickerservicedt.TabIndex = 52
        '
        'lbl21cmbregno
        '
        Me.lbl21cmbregno.AutoSize = True
        Me.lbl21cmbregno.Location = New System.Drawing.Point(10, 369)
        Me.lbl21cmbregno.Name = "lbl21cmbregno"
        Me.lbl21cmbregno.Text = "Reg Id"
        '
        'cmbregno
        '
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(10, 383)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbregno.TabIndex = 53
        '
        'lbl21txtgender
        '
        Me.lbl21txtgender.AutoSize = True
        Me.lbl21txtgender.Location = New System.Drawing.Point(180, 369)
        Me.lbl21txtgender.Name = "lbl21txtgender"
        Me.lbl21txtgender.Text = "Gender"
        '
        'txtgender
        '
        Me.txtgender.Location = New System.Drawing.Point(180, 383)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(160, 20)
        Me.txtgender.TabIndex = 54
        '
        'lbl21txtbed
        '
        Me.lbl21txtbed.AutoSize = True
        Me.lbl21txtbed.Location = New System.Drawing.Point(350, 369)
        Me.lbl21txtbed.Name = "lbl21txtbed"
        Me.lbl21txtbed.Text = "Bed"
        '
        'txtbed
        '
        Me.txtbed.Location = New System.Drawing.Point(350, 383)
        Me.txtbed.Name = "txtbed"
        Me.txtbed.Size = New System.Drawing.Size(160, 20)
        Me.txtbed.TabIndex = 55
        '
        'lbl21txtroomname
        '
        Me.lbl21txtroomname.AutoSize = True
        Me.lbl21txtroomname.Location = New System.Drawing.Point(520, 369)
        Me.lbl21txtroomname.Name = "lbl21txtroomname"
        Me.lbl21txtroomname.Text = "Room Name"
        '
        'txtroomname
        '
        Me.txtroomname.Location = New System.Drawing.Point(520, 383)
        Me.txtroomname.Name = "txtroomname"
        Me.txtroomname.Size = New System.Drawing.Size(160, 20)
        Me.txtroomname.TabIndex = 56
        '
        'txtno
        '
        Me.txtno.Location = New System.Drawing.Point(690, 383)
        Me.txtno.Name = "txtno"
        Me.txtno.Size = New System.Drawing.Size(160, 20)
        Me.txtno.TabIndex = 57
        Me.txtno.Text = ""
        '
        'lbl21txtamounttotal
        '
        Me.lbl21txtamounttotal.AutoSize = True
        Me.lbl21txtamounttotal.Location = New System.Drawing.Point(860, 369)
        Me.lbl21txtamounttotal.Name = "lbl21txtamounttotal"
        Me.lbl21txtamounttotal.Text = "Amount Total"
        '
        'txtamounttotal
        '
        Me.txtamounttotal.Location = New System.Drawing.Point(860, 383)
        Me.txtamounttotal.Name = "txtamounttotal"
        Me.txtamounttotal.Size = New System.Drawing.Size(160, 20)
        Me.txtamounttotal.TabIndex = 58
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(520, 983)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox2.TabIndex = 59
        Me.GroupBox2.Text = ""
        '
        'lbl21txtservicename
        '
        Me.lbl21txtservicename.AutoSize = True
        Me.lbl21txtservicename.Location = New System.Drawing.Point(10, 414)
        Me.lbl21txtservicename.Name = "lbl21txtservicename"
        Me.lbl21txtservicename.Text = "Service Name"
        '
        'txtservicename
        '
        Me.txtservicename.Location = New System.Drawing.Point(10, 428)
        Me.txtservicename.Name = "txtservicename"
        Me.txtservicename.Size = New System.Drawing.Size(160, 20)
        Me.txtservicename.TabIndex = 60
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(180, 428)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1.TabIndex = 61
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(350, 428)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox9.TabIndex = 62
        Me.CheckBox9.Text = "Service List"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'lbl21txtregmaxbillno
        '
        Me.lbl21txtregmaxbillno.AutoSize = True
        Me.lbl21txtregmaxbillno.Location = New System.Drawing.Point(520, 414)
        Me.lbl21txtregmaxbillno.Name = "lbl21txtregmaxbillno"
        Me.lbl21txtregmaxbillno.Text = "Reg Bill No"
        '
        'txtregmaxbillno
        '
        Me.txtregmaxbillno.Location = New System.Drawing.Point(520, 428)
        Me.txtregmaxbillno.Name = "txtregmaxbillno"
        Me.txtregmaxbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtregmaxbillno.TabIndex = 63
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(690, 428)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1.TabIndex = 64
        '
        'lbl21txtascno
        '
        Me.lbl21txtascno.AutoSize = True
        Me.lbl21txtascno.Location = New System.Drawing.Point(860, 414)
        Me.lbl21txtascno.Name = "lbl21txtascno"
        Me.lbl21txtascno.Text = "Ascno"
        '
        'txtascno
        '
        Me.txtascno.Location = New System.Drawing.Point(860, 428)
        Me.txtascno.Name = "txtascno"
        Me.txtascno.Size = New System.Drawing.Size(160, 20)
        Me.txtascno.TabIndex = 65
        '
        'Column6
        '
        Me.Column6.HeaderText = "Column6"
        Me.Column6.Name = "Column6"
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(10, 473)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox10.TabIndex = 66
        Me.CheckBox10.Text = "More Options"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(180, 473)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 25)
        Me.Button8.TabIndex = 67
        Me.Button8.Text = "WhatsApp Patient"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'lbladmittime
        '
        Me.lbladmittime.Location = New System.Drawing.Point(350, 473)
        Me.lbladmittime.Name = "lbladmittime"
        Me.lbladmittime.Size = New System.Drawing.Size(160, 20)
        Me.lbladmittime.TabIndex = 68
        Me.lbladmittime.Text = ""
        '
        'Column19
        '
        Me.Column19.HeaderText = "Service"
        Me.Column19.Name = "Column19"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Entry No"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Receipt Date"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'Column21
        '
        Me.Column21.HeaderText = "Column21"
        Me.Column21.Name = "Column21"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Receipt No"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Receipt Date"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'Column15
        '
        Me.Column15.HeaderText = "Type"
        Me.Column15.Name = "Column15"
        '
        'Column16
        '
        Me.Column16.HeaderText = "Remarks"
        Me.Column16.Name = "Column16"
        '
        'Column18
        '
        Me.Column18.HeaderText = "Bank"
        Me.Column18.Name = "Column18"
        '
        'Column17
        '
        Me.Column17.HeaderText = "DD / Cheque / Card No"
        Me.Column17.Name = "Column17"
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
        'lbl21cmbdoctor
        '
        Me.lbl21cmbdoctor.AutoSize = True
        Me.lbl21cmbdoctor.Location = New System.Drawing.Point(520, 459)
        Me.lbl21cmbdoctor.Name = "lbl21cmbdoctor"
        Me.lbl21cmbdoctor.Text = "Doctor"
        Me.lbl21cmbdoctor.Visible = False
        '
        'cmbdoctor
        '
        Me.cmbdoctor.FormattingEnabled = True
        Me.cmbdoctor.Location = New System.Drawing.Point(520, 473)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(160, 21)
        Me.cmbdoctor.TabIndex = 69
        Me.cmbdoctor.Visible = False
        '
        'lbl21cmbipdno
        '
        Me.lbl21cmbipdno.AutoSize = True
        Me.lbl21cmbipdno.Location = New System.Drawing.Point(690, 459)
        Me.lbl21cmbipdno.Name = "lbl21cmbipdno"
        Me.lbl21cmbipdno.Text = "Ipd No"
        Me.lbl21cmbipdno.Visible = False
        '
        'cmbipdno
        '
        Me.cmbipdno.FormattingEnabled = True
        Me.cmbipdno.Location = New System.Drawing.Point(690, 473)
        Me.cmbipdno.Name = "cmbipdno"
        Me.cmbipdno.Size = New System.Drawing.Size(160, 21)
        Me.cmbipdno.TabIndex = 70
        Me.cmbipdno.Visible = False
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(860, 473)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox4.TabIndex = 71
        Me.ComboBox4.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 518)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 72
        Me.Button1.Text = "Button1"
        Me.Button1.Visible = False
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(180, 518)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 73
        Me.Button6.Text = "Button6"
        Me.Button6.Visible = False
        Me.Button6.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(350, 518)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 74
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Visible = False
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'btndelete
        '
        Me.btndelete.Location = New System.Drawing.Point(520, 518)
        Me.btndelete.Name = "btndelete"
        Me.btndelete.Size = New System.Drawing.Size(160, 25)
        Me.btndelete.TabIndex = 75
        Me.btndelete.Text = "Delete"
        Me.btndelete.Visible = False
        Me.btndelete.UseVisualStyleBackColor = True
        '
        'lbl21txtamount
        '
        Me.lbl21txtamount.AutoSize = True
        Me.lbl21txtamount.Location = New System.Drawing.Point(690, 504)
        Me.lbl21txtamount.Name = "lbl21txtamount"
        Me.lbl21txtamount.Text = "Amount"
        '
        'txtamount
        '
        Me.txtamount.Location = New System.Drawing.Point(690, 518)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.Size = New System.Drawing.Size(160, 20)
        Me.txtamount.TabIndex = 76
        '
        'lbl21txtcharge
        '
        Me.lbl21txtcharge.AutoSize = True
        Me.lbl21txtcharge.Location = New System.Drawing.Point(860, 504)
        Me.lbl21txtcharge.Name = "lbl21txtcharge"
        Me.lbl21txtcharge.Text = "Charge"
        '
        'txtcharge
        '
        Me.txtcharge.Location = New System.Drawing.Point(860, 518)
        Me.txtcharge.Name = "txtcharge"
        Me.txtcharge.Size = New System.Drawing.Size(160, 20)
        Me.txtcharge.TabIndex = 77
        '
        'lbl21txtqty
        '
        Me.lbl21txtqty.AutoSize = True
        Me.lbl21txtqty.Location = New System.Drawing.Point(10, 549)
        Me.lbl21txtqty.Name = "lbl21txtqty"
        Me.lbl21txtqty.Text = "Qty"
        '
        'txtqty
        '
        Me.txtqty.Location = New System.Drawing.Point(10, 563)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(160, 20)
        Me.txtqty.TabIndex = 78
        '
        'ipdserviceentrydatewise
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 895)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.lbl21txtqty)
        Me.Controls.Add(Me.txtcharge)
        Me.Controls.Add(Me.lbl21txtcharge)
        Me.Controls.Add(Me.txtamount)
        Me.Controls.Add(Me.lbl21txtamount)
        Me.Controls.Add(Me.btndelete)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.cmbipdno)
        Me.Controls.Add(Me.lbl21cmbipdno)
        Me.Controls.Add(Me.cmbdoctor)
        Me.Controls.Add(Me.lbl21cmbdoctor)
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
        Me.Controls.Add(Me.Button3)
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
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.txtmanualregno)
        Me.Controls.Add(Me.lbl21txtmanualregno)
        Me.Controls.Add(Me.txtayshmanopdno)
        Me.Controls.Add(Me.lbl21txtayshmanopdno)
        Me.Controls.Add(Me.cmbrednoedit)
        Me.Controls.Add(Me.lbl21cmbrednoedit)
        Me.Controls.Add(Me.Label34)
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
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.chksample)
        Me.Controls.Add(Me.chkroom)
        Me.Controls.Add(Me.chkreg)
        Me.Controls.Add(Me.txtdues)
        Me.Controls.Add(Me.lbl21txtdues)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.txtpay)
        Me.Controls.Add(Me.lbl21txtpay)
        Me.Controls.Add(Me.DataGridView4)
        Me.Controls.Add(Me.DataGridView3testwise)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.DataGridView2)
        Me.Name = "ipdserviceentrydatewise"
        Me.Text = "ipdserviceentrydatewise"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3testwise, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1ipd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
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
    Friend WithEvents lbl21datetimepickerservicedt As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtgender As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbed As System.Windows.Forms.Label
    Friend WithEvents lbl21txtroomname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamounttotal As System.Windows.Forms.Label
    Friend WithEvents lbl21txtservicename As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregmaxbillno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtascno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbdoctor As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbipdno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamount As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcharge As System.Windows.Forms.Label
    Friend WithEvents lbl21txtqty As System.Windows.Forms.Label

    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents cmbipdno As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
End Class
