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
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtdues = New System.Windows.Forms.TextBox()
        Me.chkreg = New System.Windows.Forms.CheckBox()
        Me.chkroom = New System.Windows.Forms.CheckBox()
        Me.chksample = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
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
        Me.Label34 = New System.Windows.Forms.Label()
        Me.cmbrednoedit = New System.Windows.Forms.ComboBox()
        Me.txtayshmanopdno = New System.Windows.Forms.TextBox()
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.txtmobnofind = New System.Windows.Forms.TextBox()
        Me.txtpatientfind = New System.Windows.Forms.TextBox()
        Me.txtmanualregnofind = New System.Windows.Forms.TextBox()
        Me.txtregnofind = New System.Windows.Forms.TextBox()
        Me.txtservicegroup = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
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
        Me.Button3 = New System.Windows.Forms.Button()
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
        Me.txtservicename = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.txtregmaxbillno = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtascno = New System.Windows.Forms.TextBox()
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
        Me.cmbipdno = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.btndelete = New System.Windows.Forms.Button()
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.txtcharge = New System.Windows.Forms.TextBox()
        Me.txtqty = New System.Windows.Forms.TextBox()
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
        Me.DataGridView2.Location = New System.Drawing.Point(10, 408)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView2.TabIndex = 0
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(10, 8)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(160, 20)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Label26"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(180, 8)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(160, 20)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "Label27"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(350, 8)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox3.TabIndex = 3
        '
        'DataGridView3testwise
        '
        Me.DataGridView3testwise.AllowUserToAddRows = False
        Me.DataGridView3testwise.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3testwise.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column19, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.Column21})
        Me.DataGridView3testwise.Location = New System.Drawing.Point(520, 408)
        Me.DataGridView3testwise.Name = "DataGridView3testwise"
        Me.DataGridView3testwise.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView3testwise.TabIndex = 4
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.Column15, Me.Column16, Me.Column18, Me.Column17, Me.Column14, Me.Column11, Me.Column12, Me.Column13})
        Me.DataGridView4.Location = New System.Drawing.Point(10, 598)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView4.TabIndex = 5
        '
        'txtpay
        '
        Me.txtpay.Location = New System.Drawing.Point(520, 8)
        Me.txtpay.Name = "txtpay"
        Me.txtpay.Size = New System.Drawing.Size(160, 20)
        Me.txtpay.TabIndex = 6
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(690, 8)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(160, 20)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = "Label31"
        '
        'txtdues
        '
        Me.txtdues.Location = New System.Drawing.Point(860, 8)
        Me.txtdues.Name = "txtdues"
        Me.txtdues.Size = New System.Drawing.Size(160, 20)
        Me.txtdues.TabIndex = 8
        '
        'chkreg
        '
        Me.chkreg.Location = New System.Drawing.Point(10, 38)
        Me.chkreg.Name = "chkreg"
        Me.chkreg.Size = New System.Drawing.Size(160, 20)
        Me.chkreg.TabIndex = 9
        Me.chkreg.Text = "Reg"
        Me.chkreg.UseVisualStyleBackColor = True
        '
        'chkroom
        '
        Me.chkroom.Location = New System.Drawing.Point(180, 38)
        Me.chkroom.Name = "chkroom"
        Me.chkroom.Size = New System.Drawing.Size(160, 20)
        Me.chkroom.TabIndex = 10
        Me.chkroom.Text = "Room"
        Me.chkroom.UseVisualStyleBackColor = True
        '
        'chksample
        '
        Me.chksample.Location = New System.Drawing.Point(350, 38)
        Me.chksample.Name = "chksample"
        Me.chksample.Size = New System.Drawing.Size(160, 20)
        Me.chksample.TabIndex = 11
        Me.chksample.Text = "Sample"
        Me.chksample.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(520, 38)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox2.TabIndex = 12
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'txtrecamt
        '
        Me.txtrecamt.Location = New System.Drawing.Point(690, 38)
        Me.txtrecamt.Name = "txtrecamt"
        Me.txtrecamt.Size = New System.Drawing.Size(160, 20)
        Me.txtrecamt.TabIndex = 13
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(860, 38)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox3.TabIndex = 14
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(10, 68)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox4.TabIndex = 15
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(520, 598)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 120)
        Me.PictureBox1.TabIndex = 16
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(180, 68)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox5.TabIndex = 17
        Me.CheckBox5.Text = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(350, 68)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox6.TabIndex = 18
        Me.CheckBox6.Text = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'txtadmitdate
        '
        Me.txtadmitdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtadmitdate.Location = New System.Drawing.Point(520, 68)
        Me.txtadmitdate.Name = "txtadmitdate"
        Me.txtadmitdate.Size = New System.Drawing.Size(160, 20)
        Me.txtadmitdate.TabIndex = 19
        '
        'txtmobileno
        '
        Me.txtmobileno.Location = New System.Drawing.Point(690, 68)
        Me.txtmobileno.Name = "txtmobileno"
        Me.txtmobileno.Size = New System.Drawing.Size(160, 20)
        Me.txtmobileno.TabIndex = 20
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(860, 68)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox7.TabIndex = 21
        Me.CheckBox7.Text = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(10, 98)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox8.TabIndex = 22
        Me.CheckBox8.Text = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(180, 98)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(350, 98)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(160, 20)
        Me.Label34.TabIndex = 24
        Me.Label34.Text = "Label34"
        '
        'cmbrednoedit
        '
        Me.cmbrednoedit.FormattingEnabled = True
        Me.cmbrednoedit.Location = New System.Drawing.Point(520, 98)
        Me.cmbrednoedit.Name = "cmbrednoedit"
        Me.cmbrednoedit.Size = New System.Drawing.Size(160, 21)
        Me.cmbrednoedit.TabIndex = 25
        '
        'txtayshmanopdno
        '
        Me.txtayshmanopdno.Location = New System.Drawing.Point(690, 98)
        Me.txtayshmanopdno.Name = "txtayshmanopdno"
        Me.txtayshmanopdno.Size = New System.Drawing.Size(160, 20)
        Me.txtayshmanopdno.TabIndex = 26
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(860, 98)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregno.TabIndex = 27
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(10, 128)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 28
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'txtmobnofind
        '
        Me.txtmobnofind.Location = New System.Drawing.Point(180, 128)
        Me.txtmobnofind.Name = "txtmobnofind"
        Me.txtmobnofind.Size = New System.Drawing.Size(160, 20)
        Me.txtmobnofind.TabIndex = 29
        '
        'txtpatientfind
        '
        Me.txtpatientfind.Location = New System.Drawing.Point(350, 128)
        Me.txtpatientfind.Name = "txtpatientfind"
        Me.txtpatientfind.Size = New System.Drawing.Size(160, 20)
        Me.txtpatientfind.TabIndex = 30
        '
        'txtmanualregnofind
        '
        Me.txtmanualregnofind.Location = New System.Drawing.Point(520, 128)
        Me.txtmanualregnofind.Name = "txtmanualregnofind"
        Me.txtmanualregnofind.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregnofind.TabIndex = 31
        '
        'txtregnofind
        '
        Me.txtregnofind.Location = New System.Drawing.Point(690, 128)
        Me.txtregnofind.Name = "txtregnofind"
        Me.txtregnofind.Size = New System.Drawing.Size(160, 20)
        Me.txtregnofind.TabIndex = 32
        '
        'txtservicegroup
        '
        Me.txtservicegroup.Location = New System.Drawing.Point(860, 128)
        Me.txtservicegroup.Name = "txtservicegroup"
        Me.txtservicegroup.Size = New System.Drawing.Size(160, 20)
        Me.txtservicegroup.TabIndex = 33
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(10, 158)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 34
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(180, 158)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 35
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(350, 158)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress.TabIndex = 36
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(520, 158)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 37
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(690, 158)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 20)
        Me.txtname.TabIndex = 38
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(860, 158)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 39
        '
        'txtperson
        '
        Me.txtperson.Location = New System.Drawing.Point(10, 188)
        Me.txtperson.Name = "txtperson"
        Me.txtperson.Size = New System.Drawing.Size(160, 20)
        Me.txtperson.TabIndex = 40
        '
        'txtdoctorconsult
        '
        Me.txtdoctorconsult.Location = New System.Drawing.Point(180, 188)
        Me.txtdoctorconsult.Name = "txtdoctorconsult"
        Me.txtdoctorconsult.Size = New System.Drawing.Size(160, 20)
        Me.txtdoctorconsult.TabIndex = 41
        '
        'txtipdno
        '
        Me.txtipdno.Location = New System.Drawing.Point(350, 188)
        Me.txtipdno.Name = "txtipdno"
        Me.txtipdno.Size = New System.Drawing.Size(160, 20)
        Me.txtipdno.TabIndex = 42
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(520, 188)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(160, 20)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = "Label9"
        '
        'txtcategory
        '
        Me.txtcategory.Location = New System.Drawing.Point(690, 188)
        Me.txtcategory.Name = "txtcategory"
        Me.txtcategory.Size = New System.Drawing.Size(160, 20)
        Me.txtcategory.TabIndex = 44
        '
        'txtpayment
        '
        Me.txtpayment.Location = New System.Drawing.Point(860, 188)
        Me.txtpayment.Name = "txtpayment"
        Me.txtpayment.Size = New System.Drawing.Size(160, 20)
        Me.txtpayment.TabIndex = 45
        '
        'txtparentname
        '
        Me.txtparentname.Location = New System.Drawing.Point(10, 218)
        Me.txtparentname.Name = "txtparentname"
        Me.txtparentname.Size = New System.Drawing.Size(160, 20)
        Me.txtparentname.TabIndex = 46
        '
        'cmbservicename
        '
        Me.cmbservicename.FormattingEnabled = True
        Me.cmbservicename.Location = New System.Drawing.Point(180, 218)
        Me.cmbservicename.Name = "cmbservicename"
        Me.cmbservicename.Size = New System.Drawing.Size(160, 21)
        Me.cmbservicename.TabIndex = 47
        '
        'cmbdoctorcons
        '
        Me.cmbdoctorcons.FormattingEnabled = True
        Me.cmbdoctorcons.Location = New System.Drawing.Point(350, 218)
        Me.cmbdoctorcons.Name = "cmbdoctorcons"
        Me.cmbdoctorcons.Size = New System.Drawing.Size(160, 21)
        Me.cmbdoctorcons.TabIndex = 48
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(520, 218)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 49
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(690, 218)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 50
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'DataGridView1ipd
        '
        Me.DataGridView1ipd.AllowUserToAddRows = False
        Me.DataGridView1ipd.ColumnCount = 13
        Me.DataGridView1ipd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ipd.Location = New System.Drawing.Point(10, 788)
        Me.DataGridView1ipd.Name = "DataGridView1ipd"
        Me.DataGridView1ipd.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1ipd.TabIndex = 51
        '
        'datetimepickerservicedt
        '
        Me.datetimepickerservicedt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimepickerservicedt.Location = New System.Drawing.Point(860, 218)
        Me.datetimepickerservicedt.Name = "datetimepickerservicedt"
        Me.datetimepickerservicedt.Size = New System.Drawing.Size(160, 20)
        Me.datetimepickerservicedt.TabIndex = 52
        '
        'cmbregno
        '
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(10, 248)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbregno.TabIndex = 53
        '
        'txtgender
        '
        Me.txtgender.Location = New System.Drawing.Point(180, 248)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(160, 20)
        Me.txtgender.TabIndex = 54
        '
        'txtbed
        '
        Me.txtbed.Location = New System.Drawing.Point(350, 248)
        Me.txtbed.Name = "txtbed"
        Me.txtbed.Size = New System.Drawing.Size(160, 20)
        Me.txtbed.TabIndex = 55
        '
        'txtroomname
        '
        Me.txtroomname.Location = New System.Drawing.Point(520, 248)
        Me.txtroomname.Name = "txtroomname"
        Me.txtroomname.Size = New System.Drawing.Size(160, 20)
        Me.txtroomname.TabIndex = 56
        '
        'txtno
        '
        Me.txtno.Location = New System.Drawing.Point(690, 248)
        Me.txtno.Name = "txtno"
        Me.txtno.Size = New System.Drawing.Size(160, 20)
        Me.txtno.TabIndex = 57
        Me.txtno.Text = "txtno"
        '
        'txtamounttotal
        '
        Me.txtamounttotal.Location = New System.Drawing.Point(860, 248)
        Me.txtamounttotal.Name = "txtamounttotal"
        Me.txtamounttotal.Size = New System.Drawing.Size(160, 20)
        Me.txtamounttotal.TabIndex = 58
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(520, 788)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox2.TabIndex = 59
        Me.GroupBox2.Text = "GroupBox2"
        '
        'txtservicename
        '
        Me.txtservicename.Location = New System.Drawing.Point(10, 278)
        Me.txtservicename.Name = "txtservicename"
        Me.txtservicename.Size = New System.Drawing.Size(160, 20)
        Me.txtservicename.TabIndex = 60
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(180, 278)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1.TabIndex = 61
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(350, 278)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox9.TabIndex = 62
        Me.CheckBox9.Text = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'txtregmaxbillno
        '
        Me.txtregmaxbillno.Location = New System.Drawing.Point(520, 278)
        Me.txtregmaxbillno.Name = "txtregmaxbillno"
        Me.txtregmaxbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtregmaxbillno.TabIndex = 63
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(690, 278)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1.TabIndex = 64
        '
        'txtascno
        '
        Me.txtascno.Location = New System.Drawing.Point(860, 278)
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
        Me.CheckBox10.Location = New System.Drawing.Point(10, 308)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox10.TabIndex = 66
        Me.CheckBox10.Text = "CheckBox10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(180, 308)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 25)
        Me.Button8.TabIndex = 67
        Me.Button8.Text = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'lbladmittime
        '
        Me.lbladmittime.Location = New System.Drawing.Point(350, 308)
        Me.lbladmittime.Name = "lbladmittime"
        Me.lbladmittime.Size = New System.Drawing.Size(160, 20)
        Me.lbladmittime.TabIndex = 68
        Me.lbladmittime.Text = "Admittime"
        '
        'Column19
        '
        Me.Column19.HeaderText = "Column19"
        Me.Column19.Name = "Column19"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'Column21
        '
        Me.Column21.HeaderText = "Column21"
        Me.Column21.Name = "Column21"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'Column15
        '
        Me.Column15.HeaderText = "Column15"
        Me.Column15.Name = "Column15"
        '
        'Column16
        '
        Me.Column16.HeaderText = "Column16"
        Me.Column16.Name = "Column16"
        '
        'Column18
        '
        Me.Column18.HeaderText = "Column18"
        Me.Column18.Name = "Column18"
        '
        'Column17
        '
        Me.Column17.HeaderText = "Column17"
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
        'cmbdoctor
        '
        Me.cmbdoctor.FormattingEnabled = True
        Me.cmbdoctor.Location = New System.Drawing.Point(520, 308)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(160, 21)
        Me.cmbdoctor.TabIndex = 69
        '
        'cmbipdno
        '
        Me.cmbipdno.FormattingEnabled = True
        Me.cmbipdno.Location = New System.Drawing.Point(690, 308)
        Me.cmbipdno.Name = "cmbipdno"
        Me.cmbipdno.Size = New System.Drawing.Size(160, 21)
        Me.cmbipdno.TabIndex = 70
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(860, 308)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox4.TabIndex = 71
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 338)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 72
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(180, 338)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 73
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(350, 338)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 74
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'btndelete
        '
        Me.btndelete.Location = New System.Drawing.Point(520, 338)
        Me.btndelete.Name = "btndelete"
        Me.btndelete.Size = New System.Drawing.Size(160, 25)
        Me.btndelete.TabIndex = 75
        Me.btndelete.Text = "Delete"
        Me.btndelete.UseVisualStyleBackColor = True
        '
        'txtamount
        '
        Me.txtamount.Location = New System.Drawing.Point(690, 338)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.Size = New System.Drawing.Size(160, 20)
        Me.txtamount.TabIndex = 76
        '
        'txtcharge
        '
        Me.txtcharge.Location = New System.Drawing.Point(860, 338)
        Me.txtcharge.Name = "txtcharge"
        Me.txtcharge.Size = New System.Drawing.Size(160, 20)
        Me.txtcharge.TabIndex = 77
        '
        'txtqty
        '
        Me.txtqty.Location = New System.Drawing.Point(10, 368)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.Size = New System.Drawing.Size(160, 20)
        Me.txtqty.TabIndex = 78
        '
        'ipdserviceentrydatewise
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 700)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.txtcharge)
        Me.Controls.Add(Me.txtamount)
        Me.Controls.Add(Me.btndelete)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.cmbipdno)
        Me.Controls.Add(Me.cmbdoctor)
        Me.Controls.Add(Me.lbladmittime)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.txtascno)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtregmaxbillno)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.txtservicename)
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
        Me.Controls.Add(Me.Button3)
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
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.txtservicegroup)
        Me.Controls.Add(Me.txtregnofind)
        Me.Controls.Add(Me.txtmanualregnofind)
        Me.Controls.Add(Me.txtpatientfind)
        Me.Controls.Add(Me.txtmobnofind)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.txtmanualregno)
        Me.Controls.Add(Me.txtayshmanopdno)
        Me.Controls.Add(Me.cmbrednoedit)
        Me.Controls.Add(Me.Label34)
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
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.chksample)
        Me.Controls.Add(Me.chkroom)
        Me.Controls.Add(Me.chkreg)
        Me.Controls.Add(Me.txtdues)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.txtpay)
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

    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents cmbipdno As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
End Class
