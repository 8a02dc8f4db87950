<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sampleentry
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.txtidno = New System.Windows.Forms.TextBox()
        Me.DATETIMEPIKER1testbooking = New System.Windows.Forms.DateTimePicker()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.cmbyear = New System.Windows.Forms.ComboBox()
        Me.txtmob = New System.Windows.Forms.TextBox()
        Me.txtnic = New System.Windows.Forms.TextBox()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.DataGridView1username = New System.Windows.Forms.DataGridView()
        Me.cmbperson = New System.Windows.Forms.ComboBox()
        Me.txttotalamt = New System.Windows.Forms.TextBox()
        Me.txtdisper = New System.Windows.Forms.TextBox()
        Me.txtdisamt = New System.Windows.Forms.TextBox()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.txtpaidamt = New System.Windows.Forms.TextBox()
        Me.txtdue = New System.Windows.Forms.TextBox()
        Me.btndel = New System.Windows.Forms.Button()
        Me.btnupdate = New System.Windows.Forms.Button()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmbgroup = New System.Windows.Forms.ComboBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.cmbpatient = New System.Windows.Forms.TextBox()
        Me.cmbregno = New System.Windows.Forms.TextBox()
        Me.cmbtestname = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.txtotherpay = New System.Windows.Forms.TextBox()
        Me.txtcashpay = New System.Windows.Forms.TextBox()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.txtconsl = New System.Windows.Forms.TextBox()
        Me.lblusermake = New System.Windows.Forms.Label()
        Me.txttokenno = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.cmbregnoday = New System.Windows.Forms.ComboBox()
        Me.cmbotherpaytype = New System.Windows.Forms.ComboBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.txtdiscountdramt = New System.Windows.Forms.TextBox()
        Me.txtdiscountdrper = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.txtdrdisnew = New System.Windows.Forms.TextBox()
        Me.txtcdisnew = New System.Windows.Forms.TextBox()
        Me.txttotalnew = New System.Windows.Forms.TextBox()
        Me.txtchergenew = New System.Windows.Forms.TextBox()
        Me.txttestnamenew = New System.Windows.Forms.TextBox()
        Me.txtduesnew = New System.Windows.Forms.TextBox()
        Me.txtotherrecnew = New System.Windows.Forms.TextBox()
        Me.txtcashrecnew = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtratenew = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.cmbdoctor = New System.Windows.Forms.TextBox()
        Me.DataGridView1testname = New System.Windows.Forms.DataGridView()
        Me.Chkpic = New System.Windows.Forms.CheckBox()
        Me.txtregmaxbillno = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.txtrelativename = New System.Windows.Forms.TextBox()
        Me.txtyearmonthday = New System.Windows.Forms.TextBox()
        Me.chkautoregno = New System.Windows.Forms.CheckBox()
        Me.btnreprint = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.txttotalcashrec = New System.Windows.Forms.TextBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.lblcashexpcted = New System.Windows.Forms.Label()
        Me.lblotherexpected = New System.Windows.Forms.Label()
        Me.DataGridView2showsamplentry = New System.Windows.Forms.DataGridView()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.cmbpatientfindtype = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.DateTimePicker3dob = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmbtestcode = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label4time = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DataGridView1username, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1testname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2showsamplentry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtidno
        '
        Me.txtidno.Location = New System.Drawing.Point(10, 8)
        Me.txtidno.Name = "txtidno"
        Me.txtidno.Size = New System.Drawing.Size(160, 20)
        Me.txtidno.TabIndex = 0
        '
        'DATETIMEPIKER1testbooking
        '
        Me.DATETIMEPIKER1testbooking.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKER1testbooking.Location = New System.Drawing.Point(180, 8)
        Me.DATETIMEPIKER1testbooking.Name = "DATETIMEPIKER1testbooking"
        Me.DATETIMEPIKER1testbooking.Size = New System.Drawing.Size(160, 20)
        Me.DATETIMEPIKER1testbooking.TabIndex = 1
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(350, 8)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 2
        '
        'cmbyear
        '
        Me.cmbyear.FormattingEnabled = True
        Me.cmbyear.Location = New System.Drawing.Point(520, 8)
        Me.cmbyear.Name = "cmbyear"
        Me.cmbyear.Size = New System.Drawing.Size(160, 21)
        Me.cmbyear.TabIndex = 3
        '
        'txtmob
        '
        Me.txtmob.Location = New System.Drawing.Point(690, 8)
        Me.txtmob.Name = "txtmob"
        Me.txtmob.Size = New System.Drawing.Size(160, 20)
        Me.txtmob.TabIndex = 4
        '
        'txtnic
        '
        Me.txtnic.Location = New System.Drawing.Point(860, 8)
        Me.txtnic.Name = "txtnic"
        Me.txtnic.Size = New System.Drawing.Size(160, 20)
        Me.txtnic.TabIndex = 5
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(10, 38)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress.TabIndex = 6
        '
        'DataGridView1username
        '
        Me.DataGridView1username.AllowUserToAddRows = False
        Me.DataGridView1username.ColumnCount = 16
        Me.DataGridView1username.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1username.Location = New System.Drawing.Point(10, 498)
        Me.DataGridView1username.Name = "DataGridView1username"
        Me.DataGridView1username.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1username.TabIndex = 7
        '
        'cmbperson
        '
        Me.cmbperson.FormattingEnabled = True
        Me.cmbperson.Location = New System.Drawing.Point(180, 38)
        Me.cmbperson.Name = "cmbperson"
        Me.cmbperson.Size = New System.Drawing.Size(160, 21)
        Me.cmbperson.TabIndex = 8
        '
        'txttotalamt
        '
        Me.txttotalamt.Location = New System.Drawing.Point(350, 38)
        Me.txttotalamt.Name = "txttotalamt"
        Me.txttotalamt.Size = New System.Drawing.Size(160, 20)
        Me.txttotalamt.TabIndex = 9
        '
        'txtdisper
        '
        Me.txtdisper.Location = New System.Drawing.Point(520, 38)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.Size = New System.Drawing.Size(160, 20)
        Me.txtdisper.TabIndex = 10
        '
        'txtdisamt
        '
        Me.txtdisamt.Location = New System.Drawing.Point(690, 38)
        Me.txtdisamt.Name = "txtdisamt"
        Me.txtdisamt.Size = New System.Drawing.Size(160, 20)
        Me.txtdisamt.TabIndex = 11
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(860, 38)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(160, 20)
        Me.txtnetamt.TabIndex = 12
        '
        'txtpaidamt
        '
        Me.txtpaidamt.Location = New System.Drawing.Point(10, 68)
        Me.txtpaidamt.Name = "txtpaidamt"
        Me.txtpaidamt.Size = New System.Drawing.Size(160, 20)
        Me.txtpaidamt.TabIndex = 13
        '
        'txtdue
        '
        Me.txtdue.Location = New System.Drawing.Point(180, 68)
        Me.txtdue.Name = "txtdue"
        Me.txtdue.Size = New System.Drawing.Size(160, 20)
        Me.txtdue.TabIndex = 14
        '
        'btndel
        '
        Me.btndel.Location = New System.Drawing.Point(350, 68)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(160, 25)
        Me.btndel.TabIndex = 15
        Me.btndel.Text = "Del"
        Me.btndel.UseVisualStyleBackColor = True
        '
        'btnupdate
        '
        Me.btnupdate.Location = New System.Drawing.Point(520, 68)
        Me.btnupdate.Name = "btnupdate"
        Me.btnupdate.Size = New System.Drawing.Size(160, 25)
        Me.btnupdate.TabIndex = 16
        Me.btnupdate.Text = "Update"
        Me.btnupdate.UseVisualStyleBackColor = True
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(690, 68)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(160, 25)
        Me.btnsave.TabIndex = 17
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(860, 68)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1.TabIndex = 18
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(520, 498)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 120)
        Me.PictureBox1.TabIndex = 19
        '
        'cmbgroup
        '
        Me.cmbgroup.FormattingEnabled = True
        Me.cmbgroup.Location = New System.Drawing.Point(10, 98)
        Me.cmbgroup.Name = "cmbgroup"
        Me.cmbgroup.Size = New System.Drawing.Size(160, 21)
        Me.cmbgroup.TabIndex = 20
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(180, 98)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox3.TabIndex = 21
        Me.CheckBox3.Text = "Test Group"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(350, 98)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker2.TabIndex = 22
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(520, 98)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox5.TabIndex = 23
        Me.CheckBox5.Text = "Report Date"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'cmbpatient
        '
        Me.cmbpatient.Location = New System.Drawing.Point(690, 98)
        Me.cmbpatient.Name = "cmbpatient"
        Me.cmbpatient.Size = New System.Drawing.Size(160, 20)
        Me.cmbpatient.TabIndex = 24
        '
        'cmbregno
        '
        Me.cmbregno.Location = New System.Drawing.Point(860, 98)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 20)
        Me.cmbregno.TabIndex = 25
        '
        'cmbtestname
        '
        Me.cmbtestname.Location = New System.Drawing.Point(10, 128)
        Me.cmbtestname.Name = "cmbtestname"
        Me.cmbtestname.Size = New System.Drawing.Size(160, 20)
        Me.cmbtestname.TabIndex = 26
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(180, 128)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox2.TabIndex = 27
        Me.CheckBox2.Text = "Show Photo"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'txtotherpay
        '
        Me.txtotherpay.Location = New System.Drawing.Point(350, 128)
        Me.txtotherpay.Name = "txtotherpay"
        Me.txtotherpay.Size = New System.Drawing.Size(160, 20)
        Me.txtotherpay.TabIndex = 28
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(520, 128)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(160, 20)
        Me.txtcashpay.TabIndex = 29
        '
        'cmbgender
        '
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Location = New System.Drawing.Point(690, 128)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(160, 21)
        Me.cmbgender.TabIndex = 30
        '
        'txtconsl
        '
        Me.txtconsl.Location = New System.Drawing.Point(860, 128)
        Me.txtconsl.Name = "txtconsl"
        Me.txtconsl.Size = New System.Drawing.Size(160, 20)
        Me.txtconsl.TabIndex = 31
        '
        'lblusermake
        '
        Me.lblusermake.Location = New System.Drawing.Point(10, 158)
        Me.lblusermake.Name = "lblusermake"
        Me.lblusermake.Size = New System.Drawing.Size(160, 20)
        Me.lblusermake.TabIndex = 32
        Me.lblusermake.Text = "Usermake"
        '
        'txttokenno
        '
        Me.txttokenno.Location = New System.Drawing.Point(180, 158)
        Me.txttokenno.Name = "txttokenno"
        Me.txttokenno.Size = New System.Drawing.Size(160, 20)
        Me.txttokenno.TabIndex = 33
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(350, 158)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(160, 20)
        Me.Label53.TabIndex = 34
        Me.Label53.Text = "Label53"
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(520, 158)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregno.TabIndex = 35
        '
        'cmbregnoday
        '
        Me.cmbregnoday.FormattingEnabled = True
        Me.cmbregnoday.Location = New System.Drawing.Point(690, 158)
        Me.cmbregnoday.Name = "cmbregnoday"
        Me.cmbregnoday.Size = New System.Drawing.Size(160, 21)
        Me.cmbregnoday.TabIndex = 36
        '
        'cmbotherpaytype
        '
        Me.cmbotherpaytype.FormattingEnabled = True
        Me.cmbotherpaytype.Location = New System.Drawing.Point(860, 158)
        Me.cmbotherpaytype.Name = "cmbotherpaytype"
        Me.cmbotherpaytype.Size = New System.Drawing.Size(160, 21)
        Me.cmbotherpaytype.TabIndex = 37
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(10, 188)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton3.TabIndex = 38
        Me.RadioButton3.Text = "Doctor Discount"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'txtdiscountdramt
        '
        Me.txtdiscountdramt.Location = New System.Drawing.Point(180, 188)
        Me.txtdiscountdramt.Name = "txtdiscountdramt"
        Me.txtdiscountdramt.Size = New System.Drawing.Size(160, 20)
        Me.txtdiscountdramt.TabIndex = 39
        '
        'txtdiscountdrper
        '
        Me.txtdiscountdrper.Location = New System.Drawing.Point(350, 188)
        Me.txtdiscountdrper.Name = "txtdiscountdrper"
        Me.txtdiscountdrper.Size = New System.Drawing.Size(160, 20)
        Me.txtdiscountdrper.TabIndex = 40
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(520, 188)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(160, 20)
        Me.Label62.TabIndex = 41
        Me.Label62.Text = "Label62"
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(690, 188)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(160, 20)
        Me.Label63.TabIndex = 42
        Me.Label63.Text = "Label63"
        '
        'txtdrdisnew
        '
        Me.txtdrdisnew.Location = New System.Drawing.Point(860, 188)
        Me.txtdrdisnew.Name = "txtdrdisnew"
        Me.txtdrdisnew.Size = New System.Drawing.Size(160, 20)
        Me.txtdrdisnew.TabIndex = 43
        '
        'txtcdisnew
        '
        Me.txtcdisnew.Location = New System.Drawing.Point(10, 218)
        Me.txtcdisnew.Name = "txtcdisnew"
        Me.txtcdisnew.Size = New System.Drawing.Size(160, 20)
        Me.txtcdisnew.TabIndex = 44
        '
        'txttotalnew
        '
        Me.txttotalnew.Location = New System.Drawing.Point(180, 218)
        Me.txttotalnew.Name = "txttotalnew"
        Me.txttotalnew.Size = New System.Drawing.Size(160, 20)
        Me.txttotalnew.TabIndex = 45
        '
        'txtchergenew
        '
        Me.txtchergenew.Location = New System.Drawing.Point(350, 218)
        Me.txtchergenew.Name = "txtchergenew"
        Me.txtchergenew.Size = New System.Drawing.Size(160, 20)
        Me.txtchergenew.TabIndex = 46
        '
        'txttestnamenew
        '
        Me.txttestnamenew.Location = New System.Drawing.Point(520, 218)
        Me.txttestnamenew.Name = "txttestnamenew"
        Me.txttestnamenew.Size = New System.Drawing.Size(160, 20)
        Me.txttestnamenew.TabIndex = 47
        '
        'txtduesnew
        '
        Me.txtduesnew.Location = New System.Drawing.Point(690, 218)
        Me.txtduesnew.Name = "txtduesnew"
        Me.txtduesnew.Size = New System.Drawing.Size(160, 20)
        Me.txtduesnew.TabIndex = 48
        '
        'txtotherrecnew
        '
        Me.txtotherrecnew.Location = New System.Drawing.Point(860, 218)
        Me.txtotherrecnew.Name = "txtotherrecnew"
        Me.txtotherrecnew.Size = New System.Drawing.Size(160, 20)
        Me.txtotherrecnew.TabIndex = 49
        '
        'txtcashrecnew
        '
        Me.txtcashrecnew.Location = New System.Drawing.Point(10, 248)
        Me.txtcashrecnew.Name = "txtcashrecnew"
        Me.txtcashrecnew.Size = New System.Drawing.Size(160, 20)
        Me.txtcashrecnew.TabIndex = 50
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(180, 248)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 51
        Me.Button1.Text = "Add Test"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtratenew
        '
        Me.txtratenew.Location = New System.Drawing.Point(350, 248)
        Me.txtratenew.Name = "txtratenew"
        Me.txtratenew.Size = New System.Drawing.Size(160, 20)
        Me.txtratenew.TabIndex = 52
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column12, Me.Column13, Me.Column14})
        Me.DataGridView1.Location = New System.Drawing.Point(10, 688)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 53
        '
        'cmbdoctor
        '
        Me.cmbdoctor.Location = New System.Drawing.Point(520, 248)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(160, 20)
        Me.cmbdoctor.TabIndex = 54
        '
        'DataGridView1testname
        '
        Me.DataGridView1testname.AllowUserToAddRows = False
        Me.DataGridView1testname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1testname.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.Column7, Me.Column2, Me.Column1, Me.Column27, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column19, Me.Column28, Me.Column8, Me.Column9, Me.Column10, Me.Column11})
        Me.DataGridView1testname.Location = New System.Drawing.Point(520, 688)
        Me.DataGridView1testname.Name = "DataGridView1testname"
        Me.DataGridView1testname.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1testname.TabIndex = 55
        '
        'Chkpic
        '
        Me.Chkpic.Location = New System.Drawing.Point(690, 248)
        Me.Chkpic.Name = "Chkpic"
        Me.Chkpic.Size = New System.Drawing.Size(160, 20)
        Me.Chkpic.TabIndex = 56
        Me.Chkpic.Text = "Pic"
        Me.Chkpic.UseVisualStyleBackColor = True
        '
        'txtregmaxbillno
        '
        Me.txtregmaxbillno.Location = New System.Drawing.Point(860, 248)
        Me.txtregmaxbillno.Name = "txtregmaxbillno"
        Me.txtregmaxbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtregmaxbillno.TabIndex = 57
        Me.txtregmaxbillno.Text = "0"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(10, 278)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 58
        Me.CheckBox1.Text = "Test List"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3.Location = New System.Drawing.Point(180, 278)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker3.TabIndex = 59
        '
        'txtrelativename
        '
        Me.txtrelativename.Location = New System.Drawing.Point(350, 278)
        Me.txtrelativename.Name = "txtrelativename"
        Me.txtrelativename.Size = New System.Drawing.Size(160, 20)
        Me.txtrelativename.TabIndex = 60
        '
        'txtyearmonthday
        '
        Me.txtyearmonthday.Location = New System.Drawing.Point(520, 278)
        Me.txtyearmonthday.Name = "txtyearmonthday"
        Me.txtyearmonthday.Size = New System.Drawing.Size(160, 20)
        Me.txtyearmonthday.TabIndex = 61
        '
        'chkautoregno
        '
        Me.chkautoregno.Location = New System.Drawing.Point(690, 278)
        Me.chkautoregno.Name = "chkautoregno"
        Me.chkautoregno.Size = New System.Drawing.Size(160, 20)
        Me.chkautoregno.TabIndex = 62
        Me.chkautoregno.Text = "Autoregno"
        Me.chkautoregno.UseVisualStyleBackColor = True
        '
        'btnreprint
        '
        Me.btnreprint.Location = New System.Drawing.Point(860, 278)
        Me.btnreprint.Name = "btnreprint"
        Me.btnreprint.Size = New System.Drawing.Size(160, 25)
        Me.btnreprint.TabIndex = 63
        Me.btnreprint.Text = "Reprint"
        Me.btnreprint.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(10, 308)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 64
        '
        'txttotalcashrec
        '
        Me.txttotalcashrec.Location = New System.Drawing.Point(180, 308)
        Me.txttotalcashrec.Name = "txttotalcashrec"
        Me.txttotalcashrec.Size = New System.Drawing.Size(160, 20)
        Me.txttotalcashrec.TabIndex = 65
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(350, 308)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox7.TabIndex = 66
        Me.CheckBox7.Text = "Payment"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Location = New System.Drawing.Point(10, 878)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox10.TabIndex = 67
        Me.GroupBox10.Text = "Payment"
        '
        'GroupBox11
        '
        Me.GroupBox11.Location = New System.Drawing.Point(350, 878)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox11.TabIndex = 68
        Me.GroupBox11.Text = "Details"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(520, 308)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(160, 25)
        Me.Button15.TabIndex = 69
        Me.Button15.Text = "Update Sample"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'ComboBox17
        '
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Location = New System.Drawing.Point(690, 308)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox17.TabIndex = 70
        '
        'CheckBox11
        '
        Me.CheckBox11.Location = New System.Drawing.Point(860, 308)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox11.TabIndex = 71
        Me.CheckBox11.Text = "Details"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(10, 338)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox8.TabIndex = 72
        Me.CheckBox8.Text = "Doctor"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(180, 338)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox9.TabIndex = 73
        Me.CheckBox9.Text = "Today's Patients"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'lblcashexpcted
        '
        Me.lblcashexpcted.Location = New System.Drawing.Point(350, 338)
        Me.lblcashexpcted.Name = "lblcashexpcted"
        Me.lblcashexpcted.Size = New System.Drawing.Size(160, 20)
        Me.lblcashexpcted.TabIndex = 74
        Me.lblcashexpcted.Text = "Cashexpcted"
        '
        'lblotherexpected
        '
        Me.lblotherexpected.Location = New System.Drawing.Point(520, 338)
        Me.lblotherexpected.Name = "lblotherexpected"
        Me.lblotherexpected.Size = New System.Drawing.Size(160, 20)
        Me.lblotherexpected.TabIndex = 75
        Me.lblotherexpected.Text = "Otherexpected"
        '
        'DataGridView2showsamplentry
        '
        Me.DataGridView2showsamplentry.AllowUserToAddRows = False
        Me.DataGridView2showsamplentry.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2showsamplentry.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column17, Me.Column18, Me.Column20, Me.Column21})
        Me.DataGridView2showsamplentry.Location = New System.Drawing.Point(10, 978)
        Me.DataGridView2showsamplentry.Name = "DataGridView2showsamplentry"
        Me.DataGridView2showsamplentry.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView2showsamplentry.TabIndex = 76
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(690, 338)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox10.TabIndex = 77
        Me.CheckBox10.Text = "Edit Sample"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(860, 338)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 78
        Me.Button3.Text = "Show Samples"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'cmbpatientfindtype
        '
        Me.cmbpatientfindtype.FormattingEnabled = True
        Me.cmbpatientfindtype.Location = New System.Drawing.Point(10, 368)
        Me.cmbpatientfindtype.Name = "cmbpatientfindtype"
        Me.cmbpatientfindtype.Size = New System.Drawing.Size(160, 21)
        Me.cmbpatientfindtype.TabIndex = 79
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(180, 368)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(160, 20)
        Me.Label23.TabIndex = 80
        Me.Label23.Text = "Label23"
        '
        'DateTimePicker3dob
        '
        Me.DateTimePicker3dob.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3dob.Location = New System.Drawing.Point(350, 368)
        Me.DateTimePicker3dob.Name = "DateTimePicker3dob"
        Me.DateTimePicker3dob.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker3dob.TabIndex = 81
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(520, 978)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox1.TabIndex = 82
        Me.GroupBox1.Text = "Payment"
        '
        'cmbtestcode
        '
        Me.cmbtestcode.FormattingEnabled = True
        Me.cmbtestcode.Location = New System.Drawing.Point(520, 368)
        Me.cmbtestcode.Name = "cmbtestcode"
        Me.cmbtestcode.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestcode.TabIndex = 83
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(690, 368)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(160, 20)
        Me.Label19.TabIndex = 84
        Me.Label19.Text = "Label19"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(860, 368)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(160, 20)
        Me.Label24.TabIndex = 85
        Me.Label24.Text = "Label24"
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(10, 398)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(160, 20)
        Me.Label55.TabIndex = 86
        Me.Label55.Text = "Label55"
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(180, 398)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(160, 20)
        Me.Label56.TabIndex = 87
        Me.Label56.Text = "Label56"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(350, 398)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton1.TabIndex = 88
        Me.RadioButton1.Text = "Cash"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(520, 398)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton2.TabIndex = 89
        Me.RadioButton2.Text = "Discount"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(690, 398)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox2.TabIndex = 90
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(860, 398)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox4.TabIndex = 91
        Me.CheckBox4.Text = "Test Details"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(10, 428)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 92
        Me.Button5.Text = "Repair Table"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(180, 428)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox3.TabIndex = 93
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(10, 1168)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox4.TabIndex = 94
        Me.GroupBox4.Text = "GroupBox4"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(350, 428)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(160, 20)
        Me.TextBox4.TabIndex = 95
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(520, 428)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(160, 20)
        Me.Label47.TabIndex = 96
        Me.Label47.Text = "Label47"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(690, 428)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(160, 20)
        Me.Label50.TabIndex = 97
        Me.Label50.Text = "Label50"
        '
        'Label4time
        '
        Me.Label4time.Location = New System.Drawing.Point(860, 428)
        Me.Label4time.Name = "Label4time"
        Me.Label4time.Size = New System.Drawing.Size(160, 20)
        Me.Label4time.TabIndex = 98
        Me.Label4time.Text = "Label4time"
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
        'Column14
        '
        Me.Column14.HeaderText = "Column14"
        Me.Column14.Name = "Column14"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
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
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        '
        'Column27
        '
        Me.Column27.HeaderText = "Column27"
        Me.Column27.Name = "Column27"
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
        'Column6
        '
        Me.Column6.HeaderText = "Column6"
        Me.Column6.Name = "Column6"
        '
        'Column19
        '
        Me.Column19.HeaderText = "Column19"
        Me.Column19.Name = "Column19"
        '
        'Column28
        '
        Me.Column28.HeaderText = "Column28"
        Me.Column28.Name = "Column28"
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
        'Column10
        '
        Me.Column10.HeaderText = "Column10"
        Me.Column10.Name = "Column10"
        '
        'Column11
        '
        Me.Column11.HeaderText = "Column11"
        Me.Column11.Name = "Column11"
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
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 458)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 20)
        Me.Label4.TabIndex = 99
        Me.Label4.Text = "Label4"
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(180, 458)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox6.TabIndex = 100
        Me.CheckBox6.Text = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(350, 458)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(160, 20)
        Me.TextBox3.TabIndex = 101
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(520, 458)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 102
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'sampleentry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 700)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label4time)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.cmbtestcode)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DateTimePicker3dob)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.cmbpatientfindtype)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.DataGridView2showsamplentry)
        Me.Controls.Add(Me.lblotherexpected)
        Me.Controls.Add(Me.lblcashexpcted)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.CheckBox11)
        Me.Controls.Add(Me.ComboBox17)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.txttotalcashrec)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.btnreprint)
        Me.Controls.Add(Me.chkautoregno)
        Me.Controls.Add(Me.txtyearmonthday)
        Me.Controls.Add(Me.txtrelativename)
        Me.Controls.Add(Me.DateTimePicker3)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.txtregmaxbillno)
        Me.Controls.Add(Me.Chkpic)
        Me.Controls.Add(Me.DataGridView1testname)
        Me.Controls.Add(Me.cmbdoctor)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.txtratenew)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtcashrecnew)
        Me.Controls.Add(Me.txtotherrecnew)
        Me.Controls.Add(Me.txtduesnew)
        Me.Controls.Add(Me.txttestnamenew)
        Me.Controls.Add(Me.txtchergenew)
        Me.Controls.Add(Me.txttotalnew)
        Me.Controls.Add(Me.txtcdisnew)
        Me.Controls.Add(Me.txtdrdisnew)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.txtdiscountdrper)
        Me.Controls.Add(Me.txtdiscountdramt)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.cmbotherpaytype)
        Me.Controls.Add(Me.cmbregnoday)
        Me.Controls.Add(Me.txtmanualregno)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.txttokenno)
        Me.Controls.Add(Me.lblusermake)
        Me.Controls.Add(Me.txtconsl)
        Me.Controls.Add(Me.cmbgender)
        Me.Controls.Add(Me.txtcashpay)
        Me.Controls.Add(Me.txtotherpay)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.cmbtestname)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.cmbpatient)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.cmbgroup)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.txtdue)
        Me.Controls.Add(Me.txtpaidamt)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.txtdisamt)
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.txttotalamt)
        Me.Controls.Add(Me.cmbperson)
        Me.Controls.Add(Me.DataGridView1username)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.txtnic)
        Me.Controls.Add(Me.txtmob)
        Me.Controls.Add(Me.cmbyear)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.DATETIMEPIKER1testbooking)
        Me.Controls.Add(Me.txtidno)
        Me.Name = "sampleentry"
        Me.Text = "sampleentry"
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.DataGridView1username, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1testname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2showsamplentry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3dob As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbtestcode As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label4time As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
