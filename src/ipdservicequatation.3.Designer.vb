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
        Me.txtpay = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtdues = New System.Windows.Forms.TextBox()
        Me.chkreg = New System.Windows.Forms.CheckBox()
        Me.chkroom = New System.Windows.Forms.CheckBox()
        Me.chksample = New System.Windows.Forms.CheckBox()
        Me.txtrecamt = New System.Windows.Forms.TextBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.txtadmitdate = New System.Windows.Forms.DateTimePicker()
        Me.txtmobileno = New System.Windows.Forms.TextBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.cmbrednoedit = New System.Windows.Forms.ComboBox()
        Me.txtayshmanopdno = New System.Windows.Forms.TextBox()
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.txtmobnofind = New System.Windows.Forms.TextBox()
        Me.txtpatientfind = New System.Windows.Forms.TextBox()
        Me.txtmanualregnofind = New System.Windows.Forms.TextBox()
        Me.txtregnofind = New System.Windows.Forms.TextBox()
        Me.txtservicegroup = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.txtservicename = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.txtregmaxbillno = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtascno = New System.Windows.Forms.TextBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.lbladmittime = New System.Windows.Forms.Label()
        Me.cmbformatname = New System.Windows.Forms.ComboBox()
        Me.GroupBox5date = New System.Windows.Forms.GroupBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.txtperson = New System.Windows.Forms.TextBox()
        Me.txtdoctorconsult = New System.Windows.Forms.TextBox()
        Me.txtipdno = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtcategory = New System.Windows.Forms.TextBox()
        Me.txtpayment = New System.Windows.Forms.TextBox()
        Me.txtparentname = New System.Windows.Forms.TextBox()
        Me.cmbservicename = New System.Windows.Forms.ComboBox()
        Me.cmbdoctorcons = New System.Windows.Forms.ComboBox()
        Me.txtcharge = New System.Windows.Forms.TextBox()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.btndelete = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.DataGridView1ipd = New System.Windows.Forms.DataGridView()
        Me.datetimepickerservicedt = New System.Windows.Forms.DateTimePicker()
        Me.cmbregno = New System.Windows.Forms.ComboBox()
        Me.txtgender = New System.Windows.Forms.TextBox()
        Me.txtbed = New System.Windows.Forms.TextBox()
        Me.txtroomname = New System.Windows.Forms.TextBox()
        Me.txtno = New System.Windows.Forms.Label()
        Me.txtamounttotal = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.txttaxamt = New System.Windows.Forms.TextBox()
        Me.txttaxper = New System.Windows.Forms.TextBox()
        Me.txttotaltaxamt = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.cmbautoincrease = New System.Windows.Forms.ComboBox()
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
        Me.cmbdoctor = New System.Windows.Forms.ComboBox()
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
        Me.CheckBox1.Location = New System.Drawing.Point(10, 8)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(180, 8)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column14, Me.Column11, Me.Column12, Me.Column13})
        Me.DataGridView2.Location = New System.Drawing.Point(10, 438)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView2.TabIndex = 2
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(350, 8)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(160, 20)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "Label27"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(520, 8)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox3.TabIndex = 4
        '
        'txtpay
        '
        Me.txtpay.Location = New System.Drawing.Point(690, 8)
        Me.txtpay.Name = "txtpay"
        Me.txtpay.Size = New System.Drawing.Size(160, 20)
        Me.txtpay.TabIndex = 5
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(860, 8)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(160, 20)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "Label31"
        '
        'txtdues
        '
        Me.txtdues.Location = New System.Drawing.Point(10, 38)
        Me.txtdues.Name = "txtdues"
        Me.txtdues.Size = New System.Drawing.Size(160, 20)
        Me.txtdues.TabIndex = 7
        '
        'chkreg
        '
        Me.chkreg.Location = New System.Drawing.Point(180, 38)
        Me.chkreg.Name = "chkreg"
        Me.chkreg.Size = New System.Drawing.Size(160, 20)
        Me.chkreg.TabIndex = 8
        Me.chkreg.Text = "Reg"
        Me.chkreg.UseVisualStyleBackColor = True
        '
        'chkroom
        '
        Me.chkroom.Location = New System.Drawing.Point(350, 38)
        Me.chkroom.Name = "chkroom"
        Me.chkroom.Size = New System.Drawing.Size(160, 20)
        Me.chkroom.TabIndex = 9
        Me.chkroom.Text = "Room"
        Me.chkroom.UseVisualStyleBackColor = True
        '
        'chksample
        '
        Me.chksample.Location = New System.Drawing.Point(520, 38)
        Me.chksample.Name = "chksample"
        Me.chksample.Size = New System.Drawing.Size(160, 20)
        Me.chksample.TabIndex = 10
        Me.chksample.Text = "Sample"
        Me.chksample.UseVisualStyleBackColor = True
        '
        'txtrecamt
        '
        Me.txtrecamt.Location = New System.Drawing.Point(690, 38)
        Me.txtrecamt.Name = "txtrecamt"
        Me.txtrecamt.Size = New System.Drawing.Size(160, 20)
        Me.txtrecamt.TabIndex = 11
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(860, 38)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox3.TabIndex = 12
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(10, 68)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox4.TabIndex = 13
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(520, 438)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 120)
        Me.PictureBox1.TabIndex = 14
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(180, 68)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox5.TabIndex = 15
        Me.CheckBox5.Text = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(350, 68)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox6.TabIndex = 16
        Me.CheckBox6.Text = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'txtadmitdate
        '
        Me.txtadmitdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtadmitdate.Location = New System.Drawing.Point(520, 68)
        Me.txtadmitdate.Name = "txtadmitdate"
        Me.txtadmitdate.Size = New System.Drawing.Size(160, 20)
        Me.txtadmitdate.TabIndex = 17
        '
        'txtmobileno
        '
        Me.txtmobileno.Location = New System.Drawing.Point(690, 68)
        Me.txtmobileno.Name = "txtmobileno"
        Me.txtmobileno.Size = New System.Drawing.Size(160, 20)
        Me.txtmobileno.TabIndex = 18
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(860, 68)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox7.TabIndex = 19
        Me.CheckBox7.Text = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(10, 98)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox8.TabIndex = 20
        Me.CheckBox8.Text = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(180, 98)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'cmbrednoedit
        '
        Me.cmbrednoedit.FormattingEnabled = True
        Me.cmbrednoedit.Location = New System.Drawing.Point(350, 98)
        Me.cmbrednoedit.Name = "cmbrednoedit"
        Me.cmbrednoedit.Size = New System.Drawing.Size(160, 21)
        Me.cmbrednoedit.TabIndex = 22
        '
        'txtayshmanopdno
        '
        Me.txtayshmanopdno.Location = New System.Drawing.Point(520, 98)
        Me.txtayshmanopdno.Name = "txtayshmanopdno"
        Me.txtayshmanopdno.Size = New System.Drawing.Size(160, 20)
        Me.txtayshmanopdno.TabIndex = 23
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(690, 98)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregno.TabIndex = 24
        '
        'txtmobnofind
        '
        Me.txtmobnofind.Location = New System.Drawing.Point(860, 98)
        Me.txtmobnofind.Name = "txtmobnofind"
        Me.txtmobnofind.Size = New System.Drawing.Size(160, 20)
        Me.txtmobnofind.TabIndex = 25
        '
        'txtpatientfind
        '
        Me.txtpatientfind.Location = New System.Drawing.Point(10, 128)
        Me.txtpatientfind.Name = "txtpatientfind"
        Me.txtpatientfind.Size = New System.Drawing.Size(160, 20)
        Me.txtpatientfind.TabIndex = 26
        '
        'txtmanualregnofind
        '
        Me.txtmanualregnofind.Location = New System.Drawing.Point(180, 128)
        Me.txtmanualregnofind.Name = "txtmanualregnofind"
        Me.txtmanualregnofind.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregnofind.TabIndex = 27
        '
        'txtregnofind
        '
        Me.txtregnofind.Location = New System.Drawing.Point(350, 128)
        Me.txtregnofind.Name = "txtregnofind"
        Me.txtregnofind.Size = New System.Drawing.Size(160, 20)
        Me.txtregnofind.TabIndex = 28
        '
        'txtservicegroup
        '
        Me.txtservicegroup.Location = New System.Drawing.Point(520, 128)
        Me.txtservicegroup.Name = "txtservicegroup"
        Me.txtservicegroup.Size = New System.Drawing.Size(160, 20)
        Me.txtservicegroup.TabIndex = 29
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(690, 128)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 30
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(860, 128)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 31
        '
        'txtservicename
        '
        Me.txtservicename.Location = New System.Drawing.Point(10, 158)
        Me.txtservicename.Name = "txtservicename"
        Me.txtservicename.Size = New System.Drawing.Size(160, 20)
        Me.txtservicename.TabIndex = 32
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(180, 158)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1.TabIndex = 33
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(350, 158)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox9.TabIndex = 34
        Me.CheckBox9.Text = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'txtregmaxbillno
        '
        Me.txtregmaxbillno.Location = New System.Drawing.Point(520, 158)
        Me.txtregmaxbillno.Name = "txtregmaxbillno"
        Me.txtregmaxbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtregmaxbillno.TabIndex = 35
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(690, 158)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1.TabIndex = 36
        '
        'txtascno
        '
        Me.txtascno.Location = New System.Drawing.Point(860, 158)
        Me.txtascno.Name = "txtascno"
        Me.txtascno.Size = New System.Drawing.Size(160, 20)
        Me.txtascno.TabIndex = 37
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(10, 188)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox10.TabIndex = 38
        Me.CheckBox10.Text = "CheckBox10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(180, 188)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 25)
        Me.Button8.TabIndex = 39
        Me.Button8.Text = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'lbladmittime
        '
        Me.lbladmittime.Location = New System.Drawing.Point(350, 188)
        Me.lbladmittime.Name = "lbladmittime"
        Me.lbladmittime.Size = New System.Drawing.Size(160, 20)
        Me.lbladmittime.TabIndex = 40
        Me.lbladmittime.Text = "Admittime"
        '
        'cmbformatname
        '
        Me.cmbformatname.FormattingEnabled = True
        Me.cmbformatname.Location = New System.Drawing.Point(520, 188)
        Me.cmbformatname.Name = "cmbformatname"
        Me.cmbformatname.Size = New System.Drawing.Size(160, 21)
        Me.cmbformatname.TabIndex = 41
        '
        'GroupBox5date
        '
        Me.GroupBox5date.Location = New System.Drawing.Point(690, 438)
        Me.GroupBox5date.Name = "GroupBox5date"
        Me.GroupBox5date.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox5date.TabIndex = 42
        Me.GroupBox5date.Text = "GroupBox5date"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(690, 188)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(160, 25)
        Me.Button9.TabIndex = 43
        Me.Button9.Text = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3.Location = New System.Drawing.Point(860, 188)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker3.TabIndex = 44
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(10, 218)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress.TabIndex = 45
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(180, 218)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 46
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(350, 218)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 20)
        Me.txtname.TabIndex = 47
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(520, 218)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 48
        '
        'txtperson
        '
        Me.txtperson.Location = New System.Drawing.Point(690, 218)
        Me.txtperson.Name = "txtperson"
        Me.txtperson.Size = New System.Drawing.Size(160, 20)
        Me.txtperson.TabIndex = 49
        '
        'txtdoctorconsult
        '
        Me.txtdoctorconsult.Location = New System.Drawing.Point(860, 218)
        Me.txtdoctorconsult.Name = "txtdoctorconsult"
        Me.txtdoctorconsult.Size = New System.Drawing.Size(160, 20)
        Me.txtdoctorconsult.TabIndex = 50
        '
        'txtipdno
        '
        Me.txtipdno.Location = New System.Drawing.Point(10, 248)
        Me.txtipdno.Name = "txtipdno"
        Me.txtipdno.Size = New System.Drawing.Size(160, 20)
        Me.txtipdno.TabIndex = 51
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(180, 248)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(160, 20)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "Label9"
        '
        'txtcategory
        '
        Me.txtcategory.Location = New System.Drawing.Point(350, 248)
        Me.txtcategory.Name = "txtcategory"
        Me.txtcategory.Size = New System.Drawing.Size(160, 20)
        Me.txtcategory.TabIndex = 53
        '
        'txtpayment
        '
        Me.txtpayment.Location = New System.Drawing.Point(520, 248)
        Me.txtpayment.Name = "txtpayment"
        Me.txtpayment.Size = New System.Drawing.Size(160, 20)
        Me.txtpayment.TabIndex = 54
        '
        'txtparentname
        '
        Me.txtparentname.Location = New System.Drawing.Point(690, 248)
        Me.txtparentname.Name = "txtparentname"
        Me.txtparentname.Size = New System.Drawing.Size(160, 20)
        Me.txtparentname.TabIndex = 55
        '
        'cmbservicename
        '
        Me.cmbservicename.FormattingEnabled = True
        Me.cmbservicename.Location = New System.Drawing.Point(860, 248)
        Me.cmbservicename.Name = "cmbservicename"
        Me.cmbservicename.Size = New System.Drawing.Size(160, 21)
        Me.cmbservicename.TabIndex = 56
        '
        'cmbdoctorcons
        '
        Me.cmbdoctorcons.FormattingEnabled = True
        Me.cmbdoctorcons.Location = New System.Drawing.Point(10, 278)
        Me.cmbdoctorcons.Name = "cmbdoctorcons"
        Me.cmbdoctorcons.Size = New System.Drawing.Size(160, 21)
        Me.cmbdoctorcons.TabIndex = 57
        '
        'txtcharge
        '
        Me.txtcharge.Location = New System.Drawing.Point(180, 278)
        Me.txtcharge.Name = "txtcharge"
        Me.txtcharge.Size = New System.Drawing.Size(160, 20)
        Me.txtcharge.TabIndex = 58
        '
        'txtqty
        '
        Me.txtqty.Location = New System.Drawing.Point(350, 278)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(160, 20)
        Me.txtqty.TabIndex = 59
        '
        'txtamount
        '
        Me.txtamount.Location = New System.Drawing.Point(520, 278)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.Size = New System.Drawing.Size(160, 20)
        Me.txtamount.TabIndex = 60
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(690, 278)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 61
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'btndelete
        '
        Me.btndelete.Location = New System.Drawing.Point(860, 278)
        Me.btndelete.Name = "btndelete"
        Me.btndelete.Size = New System.Drawing.Size(160, 25)
        Me.btndelete.TabIndex = 62
        Me.btndelete.Text = "Delete"
        Me.btndelete.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 308)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 63
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(180, 308)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 64
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'DataGridView1ipd
        '
        Me.DataGridView1ipd.AllowUserToAddRows = False
        Me.DataGridView1ipd.ColumnCount = 15
        Me.DataGridView1ipd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ipd.Location = New System.Drawing.Point(10, 628)
        Me.DataGridView1ipd.Name = "DataGridView1ipd"
        Me.DataGridView1ipd.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1ipd.TabIndex = 65
        '
        'datetimepickerservicedt
        '
        Me.datetimepickerservicedt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimepickerservicedt.Location = New System.Drawing.Point(350, 308)
        Me.datetimepickerservicedt.Name = "datetimepickerservicedt"
        Me.datetimepickerservicedt.Size = New System.Drawing.Size(160, 20)
        Me.datetimepickerservicedt.TabIndex = 66
        '
        'cmbregno
        '
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(520, 308)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbregno.TabIndex = 67
        '
        'txtgender
        '
        Me.txtgender.Location = New System.Drawing.Point(690, 308)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(160, 20)
        Me.txtgender.TabIndex = 68
        '
        'txtbed
        '
        Me.txtbed.Location = New System.Drawing.Point(860, 308)
        Me.txtbed.Name = "txtbed"
        Me.txtbed.Size = New System.Drawing.Size(160, 20)
        Me.txtbed.TabIndex = 69
        '
        'txtroomname
        '
        Me.txtroomname.Location = New System.Drawing.Point(10, 338)
        Me.txtroomname.Name = "txtroomname"
        Me.txtroomname.Size = New System.Drawing.Size(160, 20)
        Me.txtroomname.TabIndex = 70
        '
        'txtno
        '
        Me.txtno.Location = New System.Drawing.Point(180, 338)
        Me.txtno.Name = "txtno"
        Me.txtno.Size = New System.Drawing.Size(160, 20)
        Me.txtno.TabIndex = 71
        Me.txtno.Text = "txtno"
        '
        'txtamounttotal
        '
        Me.txtamounttotal.Location = New System.Drawing.Point(350, 338)
        Me.txtamounttotal.Name = "txtamounttotal"
        Me.txtamounttotal.Size = New System.Drawing.Size(160, 20)
        Me.txtamounttotal.TabIndex = 72
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(520, 628)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox2.TabIndex = 73
        Me.GroupBox2.Text = "GroupBox2"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(520, 338)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker2.TabIndex = 74
        '
        'txttaxamt
        '
        Me.txttaxamt.Location = New System.Drawing.Point(690, 338)
        Me.txttaxamt.Name = "txttaxamt"
        Me.txttaxamt.Size = New System.Drawing.Size(160, 20)
        Me.txttaxamt.TabIndex = 75
        '
        'txttaxper
        '
        Me.txttaxper.Location = New System.Drawing.Point(860, 338)
        Me.txttaxper.Name = "txttaxper"
        Me.txttaxper.Size = New System.Drawing.Size(160, 20)
        Me.txttaxper.TabIndex = 76
        '
        'txttotaltaxamt
        '
        Me.txttotaltaxamt.Location = New System.Drawing.Point(10, 368)
        Me.txttotaltaxamt.Name = "txttotaltaxamt"
        Me.txttotaltaxamt.Size = New System.Drawing.Size(160, 20)
        Me.txttotaltaxamt.TabIndex = 77
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(180, 368)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(160, 20)
        Me.Label41.TabIndex = 78
        Me.Label41.Text = "Label41"
        '
        'cmbautoincrease
        '
        Me.cmbautoincrease.FormattingEnabled = True
        Me.cmbautoincrease.Location = New System.Drawing.Point(350, 368)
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
        Me.DataGridView3testwise.Location = New System.Drawing.Point(10, 818)
        Me.DataGridView3testwise.Name = "DataGridView3testwise"
        Me.DataGridView3testwise.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView3testwise.TabIndex = 80
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.ColumnCount = 7
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Location = New System.Drawing.Point(520, 818)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView4.TabIndex = 81
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(520, 368)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(160, 25)
        Me.Button10.TabIndex = 82
        Me.Button10.Text = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(690, 368)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox2.TabIndex = 83
        Me.CheckBox2.Text = "CheckBox2"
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
        Me.Button4.Location = New System.Drawing.Point(860, 368)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 84
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 1008)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 85
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(10, 398)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 86
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(180, 398)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox2.TabIndex = 87
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(350, 398)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox4.TabIndex = 88
        '
        'cmbipdno
        '
        Me.cmbipdno.FormattingEnabled = True
        Me.cmbipdno.Location = New System.Drawing.Point(520, 398)
        Me.cmbipdno.Name = "cmbipdno"
        Me.cmbipdno.Size = New System.Drawing.Size(160, 21)
        Me.cmbipdno.TabIndex = 89
        '
        'cmbdoctor
        '
        Me.cmbdoctor.FormattingEnabled = True
        Me.cmbdoctor.Location = New System.Drawing.Point(690, 398)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(160, 21)
        Me.cmbdoctor.TabIndex = 90
        '
        'ipdservicequatation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 700)
        Me.Controls.Add(Me.cmbdoctor)
        Me.Controls.Add(Me.cmbipdno)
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
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.txttotaltaxamt)
        Me.Controls.Add(Me.txttaxper)
        Me.Controls.Add(Me.txttaxamt)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtamounttotal)
        Me.Controls.Add(Me.txtno)
        Me.Controls.Add(Me.txtroomname)
        Me.Controls.Add(Me.txtbed)
        Me.Controls.Add(Me.txtgender)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.datetimepickerservicedt)
        Me.Controls.Add(Me.DataGridView1ipd)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btndelete)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.txtamount)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.txtcharge)
        Me.Controls.Add(Me.cmbdoctorcons)
        Me.Controls.Add(Me.cmbservicename)
        Me.Controls.Add(Me.txtparentname)
        Me.Controls.Add(Me.txtpayment)
        Me.Controls.Add(Me.txtcategory)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtipdno)
        Me.Controls.Add(Me.txtdoctorconsult)
        Me.Controls.Add(Me.txtperson)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.DateTimePicker3)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.GroupBox5date)
        Me.Controls.Add(Me.cmbformatname)
        Me.Controls.Add(Me.lbladmittime)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.txtascno)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtregmaxbillno)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.txtservicename)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.txtservicegroup)
        Me.Controls.Add(Me.txtregnofind)
        Me.Controls.Add(Me.txtmanualregnofind)
        Me.Controls.Add(Me.txtpatientfind)
        Me.Controls.Add(Me.txtmobnofind)
        Me.Controls.Add(Me.txtmanualregno)
        Me.Controls.Add(Me.txtayshmanopdno)
        Me.Controls.Add(Me.cmbrednoedit)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.txtmobileno)
        Me.Controls.Add(Me.txtadmitdate)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.txtrecamt)
        Me.Controls.Add(Me.chksample)
        Me.Controls.Add(Me.chkroom)
        Me.Controls.Add(Me.chkreg)
        Me.Controls.Add(Me.txtdues)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.txtpay)
        Me.Controls.Add(Me.ComboBox3)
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

    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbipdno As System.Windows.Forms.ComboBox
    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
End Class
