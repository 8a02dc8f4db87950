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
        Me.lbl21txtidno = New System.Windows.Forms.Label()
        Me.DATETIMEPIKER1testbooking = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DATETIMEPIKER1testbooking = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.lbl21txtage = New System.Windows.Forms.Label()
        Me.cmbyear = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbyear = New System.Windows.Forms.Label()
        Me.txtmob = New System.Windows.Forms.TextBox()
        Me.lbl21txtmob = New System.Windows.Forms.Label()
        Me.txtnic = New System.Windows.Forms.TextBox()
        Me.lbl21txtnic = New System.Windows.Forms.Label()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress = New System.Windows.Forms.Label()
        Me.DataGridView1username = New System.Windows.Forms.DataGridView()
        Me.cmbperson = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbperson = New System.Windows.Forms.Label()
        Me.txttotalamt = New System.Windows.Forms.TextBox()
        Me.lbl21txttotalamt = New System.Windows.Forms.Label()
        Me.txtdisper = New System.Windows.Forms.TextBox()
        Me.lbl21txtdisper = New System.Windows.Forms.Label()
        Me.txtdisamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtdisamt = New System.Windows.Forms.Label()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetamt = New System.Windows.Forms.Label()
        Me.txtpaidamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtpaidamt = New System.Windows.Forms.Label()
        Me.txtdue = New System.Windows.Forms.TextBox()
        Me.lbl21txtdue = New System.Windows.Forms.Label()
        Me.btndel = New System.Windows.Forms.Button()
        Me.btnupdate = New System.Windows.Forms.Button()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmbgroup = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgroup = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker2 = New System.Windows.Forms.Label()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.cmbpatient = New System.Windows.Forms.TextBox()
        Me.lbl21cmbpatient = New System.Windows.Forms.Label()
        Me.cmbregno = New System.Windows.Forms.TextBox()
        Me.lbl21cmbregno = New System.Windows.Forms.Label()
        Me.cmbtestname = New System.Windows.Forms.TextBox()
        Me.lbl21cmbtestname = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.txtotherpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtotherpay = New System.Windows.Forms.Label()
        Me.txtcashpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtcashpay = New System.Windows.Forms.Label()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgender = New System.Windows.Forms.Label()
        Me.txtconsl = New System.Windows.Forms.TextBox()
        Me.lbl21txtconsl = New System.Windows.Forms.Label()
        Me.lblusermake = New System.Windows.Forms.Label()
        Me.txttokenno = New System.Windows.Forms.TextBox()
        Me.lbl21txttokenno = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmanualregno = New System.Windows.Forms.Label()
        Me.cmbregnoday = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbregnoday = New System.Windows.Forms.Label()
        Me.cmbotherpaytype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbotherpaytype = New System.Windows.Forms.Label()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.txtdiscountdramt = New System.Windows.Forms.TextBox()
        Me.lbl21txtdiscountdramt = New System.Windows.Forms.Label()
        Me.txtdiscountdrper = New System.Windows.Forms.TextBox()
        Me.lbl21txtdiscountdrper = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.txtdrdisnew = New System.Windows.Forms.TextBox()
        Me.lbl21txtdrdisnew = New System.Windows.Forms.Label()
        Me.txtcdisnew = New System.Windows.Forms.TextBox()
        Me.lbl21txtcdisnew = New System.Windows.Forms.Label()
        Me.txttotalnew = New System.Windows.Forms.TextBox()
        Me.lbl21txttotalnew = New System.Windows.Forms.Label()
        Me.txtchergenew = New System.Windows.Forms.TextBox()
        Me.lbl21txtchergenew = New System.Windows.Forms.Label()
        Me.txttestnamenew = New System.Windows.Forms.TextBox()
        Me.lbl21txttestnamenew = New System.Windows.Forms.Label()
        Me.txtduesnew = New System.Windows.Forms.TextBox()
        Me.lbl21txtduesnew = New System.Windows.Forms.Label()
        Me.txtotherrecnew = New System.Windows.Forms.TextBox()
        Me.lbl21txtotherrecnew = New System.Windows.Forms.Label()
        Me.txtcashrecnew = New System.Windows.Forms.TextBox()
        Me.lbl21txtcashrecnew = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtratenew = New System.Windows.Forms.TextBox()
        Me.lbl21txtratenew = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.cmbdoctor = New System.Windows.Forms.TextBox()
        Me.lbl21cmbdoctor = New System.Windows.Forms.Label()
        Me.DataGridView1testname = New System.Windows.Forms.DataGridView()
        Me.Chkpic = New System.Windows.Forms.CheckBox()
        Me.txtregmaxbillno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregmaxbillno = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.txtrelativename = New System.Windows.Forms.TextBox()
        Me.lbl21txtrelativename = New System.Windows.Forms.Label()
        Me.txtyearmonthday = New System.Windows.Forms.TextBox()
        Me.lbl21txtyearmonthday = New System.Windows.Forms.Label()
        Me.chkautoregno = New System.Windows.Forms.CheckBox()
        Me.btnreprint = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.txttotalcashrec = New System.Windows.Forms.TextBox()
        Me.lbl21txttotalcashrec = New System.Windows.Forms.Label()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox17 = New System.Windows.Forms.Label()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.lblcashexpcted = New System.Windows.Forms.Label()
        Me.lblotherexpected = New System.Windows.Forms.Label()
        Me.DataGridView2showsamplentry = New System.Windows.Forms.DataGridView()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.cmbpatientfindtype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbpatientfindtype = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.DateTimePicker3dob = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker3dob = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmbtestcode = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtestcode = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox2 = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox3 = New System.Windows.Forms.Label()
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
        'lbl21txtidno
        '
        Me.lbl21txtidno.AutoSize = True
        Me.lbl21txtidno.Location = New System.Drawing.Point(10, 9)
        Me.lbl21txtidno.Name = "lbl21txtidno"
        Me.lbl21txtidno.Text = "Id No"
        '
        'txtidno
        '
        Me.txtidno.Location = New System.Drawing.Point(10, 23)
        Me.txtidno.Name = "txtidno"
        Me.txtidno.Size = New System.Drawing.Size(160, 20)
        Me.txtidno.TabIndex = 0
        '
        'lbl21DATETIMEPIKER1testbooking
        '
        Me.lbl21DATETIMEPIKER1testbooking.AutoSize = True
        Me.lbl21DATETIMEPIKER1testbooking.Location = New System.Drawing.Point(180, 9)
        Me.lbl21DATETIMEPIKER1testbooking.Name = "lbl21DATETIMEPIKER1testbooking"
        Me.lbl21DATETIMEPIKER1testbooking.Text = "Booking Date"
        '
        'DATETIMEPIKER1testbooking
        '
        Me.DATETIMEPIKER1testbooking.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKER1testbooking.Location = New System.Drawing.Point(180, 23)
        Me.DATETIMEPIKER1testbooking.Name = "DATETIMEPIKER1testbooking"
        Me.DATETIMEPIKER1testbooking.Size = New System.Drawing.Size(160, 20)
        Me.DATETIMEPIKER1testbooking.TabIndex = 1
        '
        'lbl21txtage
        '
        Me.lbl21txtage.AutoSize = True
        Me.lbl21txtage.Location = New System.Drawing.Point(350, 9)
        Me.lbl21txtage.Name = "lbl21txtage"
        Me.lbl21txtage.Text = "Age"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(350, 23)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 2
        '
        'lbl21cmbyear
        '
        Me.lbl21cmbyear.AutoSize = True
        Me.lbl21cmbyear.Location = New System.Drawing.Point(520, 9)
        Me.lbl21cmbyear.Name = "lbl21cmbyear"
        Me.lbl21cmbyear.Text = "Year"
        '
        'cmbyear
        '
        Me.cmbyear.FormattingEnabled = True
        Me.cmbyear.Location = New System.Drawing.Point(520, 23)
        Me.cmbyear.Name = "cmbyear"
        Me.cmbyear.Size = New System.Drawing.Size(160, 21)
        Me.cmbyear.TabIndex = 3
        '
        'lbl21txtmob
        '
        Me.lbl21txtmob.AutoSize = True
        Me.lbl21txtmob.Location = New System.Drawing.Point(690, 9)
        Me.lbl21txtmob.Name = "lbl21txtmob"
        Me.lbl21txtmob.Text = "Mobile"
        '
        'txtmob
        '
        Me.txtmob.Location = New System.Drawing.Point(690, 23)
        Me.txtmob.Name = "txtmob"
        Me.txtmob.Size = New System.Drawing.Size(160, 20)
        Me.txtmob.TabIndex = 4
        '
        'lbl21txtnic
        '
        Me.lbl21txtnic.AutoSize = True
        Me.lbl21txtnic.Location = New System.Drawing.Point(860, 9)
        Me.lbl21txtnic.Name = "lbl21txtnic"
        Me.lbl21txtnic.Text = "Nic"
        '
        'txtnic
        '
        Me.txtnic.Location = New System.Drawing.Point(860, 23)
        Me.txtnic.Name = "txtnic"
        Me.txtnic.Size = New System.Drawing.Size(160, 20)
        Me.txtnic.TabIndex = 5
        '
        'lbl21txtaddress
        '
        Me.lbl21txtaddress.AutoSize = True
        Me.lbl21txtaddress.Location = New System.Drawing.Point(10, 54)
        Me.lbl21txtaddress.Name = "lbl21txtaddress"
        Me.lbl21txtaddress.Text = "Address"
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(10, 68)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress.TabIndex = 6
        '
        'DataGridView1username
        '
        Me.DataGridView1username.AllowUserToAddRows = False
        Me.DataGridView1username.ColumnCount = 16
        Me.DataGridView1username.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1username.Location = New System.Drawing.Point(10, 708)
        Me.DataGridView1username.Name = "DataGridView1username"
        Me.DataGridView1username.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1username.TabIndex = 7
        '
        'lbl21cmbperson
        '
        Me.lbl21cmbperson.AutoSize = True
        Me.lbl21cmbperson.Location = New System.Drawing.Point(180, 54)
        Me.lbl21cmbperson.Name = "lbl21cmbperson"
        Me.lbl21cmbperson.Text = "Person"
        '
        'cmbperson
        '
        Me.cmbperson.FormattingEnabled = True
        Me.cmbperson.Location = New System.Drawing.Point(180, 68)
        Me.cmbperson.Name = "cmbperson"
        Me.cmbperson.Size = New System.Drawing.Size(160, 21)
        Me.cmbperson.TabIndex = 8
        '
        'lbl21txttotalamt
        '
        Me.lbl21txttotalamt.AutoSize = True
        Me.lbl21txttotalamt.Location = New System.Drawing.Point(350, 54)
        Me.lbl21txttotalamt.Name = "lbl21txttotalamt"
        Me.lbl21txttotalamt.Text = "Total Amount"
        '
        'txttotalamt
        '
        Me.txttotalamt.Location = New System.Drawing.Point(350, 68)
        Me.txttotalamt.Name = "txttotalamt"
        Me.txttotalamt.Size = New System.Drawing.Size(160, 20)
        Me.txttotalamt.TabIndex = 9
        '
        'lbl21txtdisper
        '
        Me.lbl21txtdisper.AutoSize = True
        Me.lbl21txtdisper.Location = New System.Drawing.Point(520, 54)
        Me.lbl21txtdisper.Name = "lbl21txtdisper"
        Me.lbl21txtdisper.Text = "Discount %"
        '
        'txtdisper
        '
        Me.txtdisper.Location = New System.Drawing.Point(520, 68)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.Size = New System.Drawing.Size(160, 20)
        Me.txtdisper.TabIndex = 10
        '
        'lbl21txtdisamt
        '
        Me.lbl21txtdisamt.AutoSize = True
        Me.lbl21txtdisamt.Location = New System.Drawing.Point(690, 54)
        Me.lbl21txtdisamt.Name = "lbl21txtdisamt"
        Me.lbl21txtdisamt.Text = "Discount Amount"
        '
        'txtdisamt
        '
        Me.txtdisamt.Location = New System.Drawing.Point(690, 68)
        Me.txtdisamt.Name = "txtdisamt"
        Me.txtdisamt.Size = New System.Drawing.Size(160, 20)
        Me.txtdisamt.TabIndex = 11
        '
        'lbl21txtnetamt
        '
        Me.lbl21txtnetamt.AutoSize = True
        Me.lbl21txtnetamt.Location = New System.Drawing.Point(860, 54)
        Me.lbl21txtnetamt.Name = "lbl21txtnetamt"
        Me.lbl21txtnetamt.Text = "Net Amount"
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(860, 68)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(160, 20)
        Me.txtnetamt.TabIndex = 12
        '
        'lbl21txtpaidamt
        '
        Me.lbl21txtpaidamt.AutoSize = True
        Me.lbl21txtpaidamt.Location = New System.Drawing.Point(10, 99)
        Me.lbl21txtpaidamt.Name = "lbl21txtpaidamt"
        Me.lbl21txtpaidamt.Text = "Paid Amount"
        '
        'txtpaidamt
        '
        Me.txtpaidamt.Location = New System.Drawing.Point(10, 113)
        Me.txtpaidamt.Name = "txtpaidamt"
        Me.txtpaidamt.Size = New System.Drawing.Size(160, 20)
        Me.txtpaidamt.TabIndex = 13
        '
        'lbl21txtdue
        '
        Me.lbl21txtdue.AutoSize = True
        Me.lbl21txtdue.Location = New System.Drawing.Point(180, 99)
        Me.lbl21txtdue.Name = "lbl21txtdue"
        Me.lbl21txtdue.Text = "Due"
        '
        'txtdue
        '
        Me.txtdue.Location = New System.Drawing.Point(180, 113)
        Me.txtdue.Name = "txtdue"
        Me.txtdue.Size = New System.Drawing.Size(160, 20)
        Me.txtdue.TabIndex = 14
        '
        'btndel
        '
        Me.btndel.Location = New System.Drawing.Point(350, 113)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(160, 25)
        Me.btndel.TabIndex = 15
        Me.btndel.Text = "Delete"
        Me.btndel.UseVisualStyleBackColor = True
        '
        'btnupdate
        '
        Me.btnupdate.Location = New System.Drawing.Point(520, 113)
        Me.btnupdate.Name = "btnupdate"
        Me.btnupdate.Size = New System.Drawing.Size(160, 25)
        Me.btnupdate.TabIndex = 16
        Me.btnupdate.Text = "Update"
        Me.btnupdate.UseVisualStyleBackColor = True
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(690, 113)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(160, 25)
        Me.btnsave.TabIndex = 17
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(860, 113)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1.TabIndex = 18
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(520, 708)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 120)
        Me.PictureBox1.TabIndex = 19
        '
        'lbl21cmbgroup
        '
        Me.lbl21cmbgroup.AutoSize = True
        Me.lbl21cmbgroup.Location = New System.Drawing.Point(10, 144)
        Me.lbl21cmbgroup.Name = "lbl21cmbgroup"
        Me.lbl21cmbgroup.Text = "Group"
        '
        'cmbgroup
        '
        Me.cmbgroup.FormattingEnabled = True
        Me.cmbgroup.Location = New System.Drawing.Point(10, 158)
        Me.cmbgroup.Name = "cmbgroup"
        Me.cmbgroup.Size = New System.Drawing.Size(160, 21)
        Me.cmbgroup.TabIndex = 20
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(180, 158)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox3.TabIndex = 21
        Me.CheckBox3.Text = "Test Group"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'lbl21DateTimePicker2
        '
        Me.lbl21DateTimePicker2.AutoSize = True
        Me.lbl21DateTimePicker2.Location = New System.Drawing.Point(350, 144)
        Me.lbl21DateTimePicker2.Name = "lbl21DateTimePicker2"
        Me.lbl21DateTimePicker2.Text = "Report Date"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(350, 158)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker2.TabIndex = 22
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(520, 158)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox5.TabIndex = 23
        Me.CheckBox5.Text = "Report Date"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'lbl21cmbpatient
        '
        Me.lbl21cmbpatient.AutoSize = True
        Me.lbl21cmbpatient.Location = New System.Drawing.Point(690, 144)
        Me.lbl21cmbpatient.Name = "lbl21cmbpatient"
        Me.lbl21cmbpatient.Text = "Patient"
        '
        'cmbpatient
        '
        Me.cmbpatient.Location = New System.Drawing.Point(690, 158)
        Me.cmbpatient.Name = "cmbpatient"
        Me.cmbpatient.Size = New System.Drawing.Size(160, 20)
        Me.cmbpatient.TabIndex = 24
        '
        'lbl21cmbregno
        '
        Me.lbl21cmbregno.AutoSize = True
        Me.lbl21cmbregno.Location = New System.Drawing.Point(860, 144)
        Me.lbl21cmbregno.Name = "lbl21cmbregno"
        Me.lbl21cmbregno.Text = "Reg No"
        '
        'cmbregno
        '
        Me.cmbregno.Location = New System.Drawing.Point(860, 158)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 20)
        Me.cmbregno.TabIndex = 25
        '
        'lbl21cmbtestname
        '
        Me.lbl21cmbtestname.AutoSize = True
        Me.lbl21cmbtestname.Location = New System.Drawing.Point(10, 189)
        Me.lbl21cmbtestname.Name = "lbl21cmbtestname"
        Me.lbl21cmbtestname.Text = "Test Name"
        '
        'cmbtestname
        '
        Me.cmbtestname.Location = New System.Drawing.Point(10, 203)
        Me.cmbtestname.Name = "cmbtestname"
        Me.cmbtestname.Size = New System.Drawing.Size(160, 20)
        Me.cmbtestname.TabIndex = 26
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(180, 203)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox2.TabIndex = 27
        Me.CheckBox2.Text = "Show Photo"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'lbl21txtotherpay
        '
        Me.lbl21txtotherpay.AutoSize = True
        Me.lbl21txtotherpay.Location = New System.Drawing.Point(350, 189)
        Me.lbl21txtotherpay.Name = "lbl21txtotherpay"
        Me.lbl21txtotherpay.Text = "Other Pay"
        '
        'txtotherpay
        '
        Me.txtotherpay.Location = New System.Drawing.Point(350, 203)
        Me.txtotherpay.Name = "txtotherpay"
        Me.txtotherpay.Size = New System.Drawing.Size(160, 20)
        Me.txtotherpay.TabIndex = 28
        '
        'lbl21txtcashpay
        '
        Me.lbl21txtcashpay.AutoSize = True
        Me.lbl21txtcashpay.Location = New System.Drawing.Point(520, 189)
        Me.lbl21txtcashpay.Name = "lbl21txtcashpay"
        Me.lbl21txtcashpay.Text = "Cash Pay"
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(520, 203)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(160, 20)
        Me.txtcashpay.TabIndex = 29
        '
        'lbl21cmbgender
        '
        Me.lbl21cmbgender.AutoSize = True
        Me.lbl21cmbgender.Location = New System.Drawing.Point(690, 189)
        Me.lbl21cmbgender.Name = "lbl21cmbgender"
        Me.lbl21cmbgender.Text = "Gender"
        '
        'cmbgender
        '
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Location = New System.Drawing.Point(690, 203)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(160, 21)
        Me.cmbgender.TabIndex = 30
        '
        'lbl21txtconsl
        '
        Me.lbl21txtconsl.AutoSize = True
        Me.lbl21txtconsl.Location = New System.Drawing.Point(860, 189)
        Me.lbl21txtconsl.Name = "lbl21txtconsl"
        Me.lbl21txtconsl.Text = "Consl"
        '
        'txtconsl
        '
        Me.txtconsl.Location = New System.Drawing.Point(860, 203)
        Me.txtconsl.Name = "txtconsl"
        Me.txtconsl.Size = New System.Drawing.Size(160, 20)
        Me.txtconsl.TabIndex = 31
        '
        'lblusermake
        '
        Me.lblusermake.Location = New System.Drawing.Point(10, 248)
        Me.lblusermake.Name = "lblusermake"
        Me.lblusermake.Size = New System.Drawing.Size(160, 20)
        Me.lblusermake.TabIndex = 32
        Me.lblusermake.Text = ""
        '
        'lbl21txttokenno
        '
        Me.lbl21txttokenno.AutoSize = True
        Me.lbl21txttokenno.Location = New System.Drawing.Point(180, 234)
        Me.lbl21txttokenno.Name = "lbl21txttokenno"
        Me.lbl21txttokenno.Text = "Token No"
        '
        'txttokenno
        '
        Me.txttokenno.Location = New System.Drawing.Point(180, 248)
        Me.txttokenno.Name = "txttokenno"
        Me.txttokenno.Size = New System.Drawing.Size(160, 20)
        Me.txttokenno.TabIndex = 33
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(350, 248)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(160, 20)
        Me.Label53.TabIndex = 34
        Me.Label53.Text = "-"
        '
        'lbl21txtmanualregno
        '
        Me.lbl21txtmanualregno.AutoSize = True
        Me.lbl21txtmanualregno.Location = New System.Drawing.Point(520, 234)
        Me.lbl21txtmanualregno.Name = "lbl21txtmanualregno"
        Me.lbl21txtmanualregno.Text = "Manual Reg No"
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(520, 248)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregno.TabIndex = 35
        '
        'lbl21cmbregnoday
        '
        Me.lbl21cmbregnoday.AutoSize = True
        Me.lbl21cmbregnoday.Location = New System.Drawing.Point(690, 234)
        Me.lbl21cmbregnoday.Name = "lbl21cmbregnoday"
        Me.lbl21cmbregnoday.Text = "Reg Id"
        '
        'cmbregnoday
        '
        Me.cmbregnoday.FormattingEnabled = True
        Me.cmbregnoday.Location = New System.Drawing.Point(690, 248)
        Me.cmbregnoday.Name = "cmbregnoday"
        Me.cmbregnoday.Size = New System.Drawing.Size(160, 21)
        Me.cmbregnoday.TabIndex = 36
        '
        'lbl21cmbotherpaytype
        '
        Me.lbl21cmbotherpaytype.AutoSize = True
        Me.lbl21cmbotherpaytype.Location = New System.Drawing.Point(860, 234)
        Me.lbl21cmbotherpaytype.Name = "lbl21cmbotherpaytype"
        Me.lbl21cmbotherpaytype.Text = "Other Pay Type"
        '
        'cmbotherpaytype
        '
        Me.cmbotherpaytype.FormattingEnabled = True
        Me.cmbotherpaytype.Location = New System.Drawing.Point(860, 248)
        Me.cmbotherpaytype.Name = "cmbotherpaytype"
        Me.cmbotherpaytype.Size = New System.Drawing.Size(160, 21)
        Me.cmbotherpaytype.TabIndex = 37
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(10, 293)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton3.TabIndex = 38
        Me.RadioButton3.Text = "Doctor Discount"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'lbl21txtdiscountdramt
        '
        Me.lbl21txtdiscountdramt.AutoSize = True
        Me.lbl21txtdiscountdramt.Location = New System.Drawing.Point(180, 279)
        Me.lbl21txtdiscountdramt.Name = "lbl21txtdiscountdramt"
        Me.lbl21txtdiscountdramt.Text = "Discount Dr Amount"
        '
        'txtdiscountdramt
        '
        Me.txtdiscountdramt.Location = New System.Drawing.Point(180, 293)
        Me.txtdiscountdramt.Name = "txtdiscountdramt"
        Me.txtdiscountdramt.Size = New System.Drawing.Size(160, 20)
        Me.txtdiscountdramt.TabIndex = 39
        '
        'lbl21txtdiscountdrper
        '
        Me.lbl21txtdiscountdrper.AutoSize = True
        Me.lbl21txtdiscountdrper.Location = New System.Drawing.Point(350, 279)
        Me.lbl21txtdiscountdrper.Name = "lbl21txtdiscountdrper"
        Me.lbl21txtdiscountdrper.Text = "Discount Dr %"
        '
        'txtdiscountdrper
        '
        Me.txtdiscountdrper.Location = New System.Drawing.Point(350, 293)
        Me.txtdiscountdrper.Name = "txtdiscountdrper"
        Me.txtdiscountdrper.Size = New System.Drawing.Size(160, 20)
        Me.txtdiscountdrper.TabIndex = 40
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(520, 293)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(160, 20)
        Me.Label62.TabIndex = 41
        Me.Label62.Text = ""
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(690, 293)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(160, 20)
        Me.Label63.TabIndex = 42
        Me.Label63.Text = "Label63"
        Me.Label63.Visible = False
        '
        'lbl21txtdrdisnew
        '
        Me.lbl21txtdrdisnew.AutoSize = True
        Me.lbl21txtdrdisnew.Location = New System.Drawing.Point(860, 279)
        Me.lbl21txtdrdisnew.Name = "lbl21txtdrdisnew"
        Me.lbl21txtdrdisnew.Text = "Dr Discount New"
        '
        'txtdrdisnew
        '
        Me.txtdrdisnew.Location = New System.Drawing.Point(860, 293)
        Me.txtdrdisnew.Name = "txtdrdisnew"
        Me.txtdrdisnew.Size = New System.Drawing.Size(160, 20)
        Me.txtdrdisnew.TabIndex = 43
        '
        'lbl21txtcdisnew
        '
        Me.lbl21txtcdisnew.AutoSize = True
        Me.lbl21txtcdisnew.Location = New System.Drawing.Point(10, 324)
        Me.lbl21txtcdisnew.Name = "lbl21txtcdisnew"
        Me.lbl21txtcdisnew.Text = "Cdisnew"
        '
        'txtcdisnew
        '
        Me.txtcdisnew.Location = New System.Drawing.Point(10, 338)
        Me.txtcdisnew.Name = "txtcdisnew"
        Me.txtcdisnew.Size = New System.Drawing.Size(160, 20)
        Me.txtcdisnew.TabIndex = 44
        '
        'lbl21txttotalnew
        '
        Me.lbl21txttotalnew.AutoSize = True
        Me.lbl21txttotalnew.Location = New System.Drawing.Point(180, 324)
        Me.lbl21txttotalnew.Name = "lbl21txttotalnew"
        Me.lbl21txttotalnew.Text = "Total New"
        '
        'txttotalnew
        '
        Me.txttotalnew.Location = New System.Drawing.Point(180, 338)
        Me.txttotalnew.Name = "txttotalnew"
        Me.txttotalnew.Size = New System.Drawing.Size(160, 20)
        Me.txttotalnew.TabIndex = 45
        '
        'lbl21txtchergenew
        '
        Me.lbl21txtchergenew.AutoSize = True
        Me.lbl21txtchergenew.Location = New System.Drawing.Point(350, 324)
        Me.lbl21txtchergenew.Name = "lbl21txtchergenew"
        Me.lbl21txtchergenew.Text = "Charge"
        '
        'txtchergenew
        '
        Me.txtchergenew.Location = New System.Drawing.Point(350, 338)
        Me.txtchergenew.Name = "txtchergenew"
        Me.txtchergenew.Size = New System.Drawing.Size(160, 20)
        Me.txtchergenew.TabIndex = 46
        '
        'lbl21txttestnamenew
        '
        Me.lbl21txttestnamenew.AutoSize = True
        Me.lbl21txttestnamenew.Location = New System.Drawing.Point(520, 324)
        Me.lbl21txttestnamenew.Name = "lbl21txttestnamenew"
        Me.lbl21txttestnamenew.Text = "Testname New"
        '
        'txttestnamenew
        '
        Me.txttestnamenew.Location = New System.Drawing.Point(520, 338)
        Me.txttestnamenew.Name = "txttestnamenew"
        Me.txttestnamenew.Size = New System.Drawing.Size(160, 20)
        Me.txttestnamenew.TabIndex = 47
        '
        'lbl21txtduesnew
        '
        Me.lbl21txtduesnew.AutoSize = True
        Me.lbl21txtduesnew.Location = New System.Drawing.Point(690, 324)
        Me.lbl21txtduesnew.Name = "lbl21txtduesnew"
        Me.lbl21txtduesnew.Text = "Duesnew"
        '
        'txtduesnew
        '
        Me.txtduesnew.Location = New System.Drawing.Point(690, 338)
        Me.txtduesnew.Name = "txtduesnew"
        Me.txtduesnew.Size = New System.Drawing.Size(160, 20)
        Me.txtduesnew.TabIndex = 48
        '
        'lbl21txtotherrecnew
        '
        Me.lbl21txtotherrecnew.AutoSize = True
        Me.lbl21txtotherrecnew.Location = New System.Drawing.Point(860, 324)
        Me.lbl21txtotherrecnew.Name = "lbl21txtotherrecnew"
        Me.lbl21txtotherrecnew.Text = "Other Received New"
        '
        'txtotherrecnew
        '
        Me.txtotherrecnew.Location = New System.Drawing.Point(860, 338)
        Me.txtotherrecnew.Name = "txtotherrecnew"
        Me.txtotherrecnew.Size = New System.Drawing.Size(160, 20)
        Me.txtotherrecnew.TabIndex = 49
        '
        'lbl21txtcashrecnew
        '
        Me.lbl21txtcashrecnew.AutoSize = True
        Me.lbl21txtcashrecnew.Location = New System.Drawing.Point(10, 369)
        Me.lbl21txtcashrecnew.Name = "lbl21txtcashrecnew"
        Me.lbl21txtcashrecnew.Text = "Cash Received New"
        '
        'txtcashrecnew
        '
        Me.txtcashrecnew.Location = New System.Drawing.Point(10, 383)
        Me.txtcashrecnew.Name = "txtcashrecnew"
        Me.txtcashrecnew.Size = New System.Drawing.Size(160, 20)
        Me.txtcashrecnew.TabIndex = 50
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(180, 383)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 51
        Me.Button1.Text = "Add Test"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lbl21txtratenew
        '
        Me.lbl21txtratenew.AutoSize = True
        Me.lbl21txtratenew.Location = New System.Drawing.Point(350, 369)
        Me.lbl21txtratenew.Name = "lbl21txtratenew"
        Me.lbl21txtratenew.Text = "Rate New"
        '
        'txtratenew
        '
        Me.txtratenew.Location = New System.Drawing.Point(350, 383)
        Me.txtratenew.Name = "txtratenew"
        Me.txtratenew.Size = New System.Drawing.Size(160, 20)
        Me.txtratenew.TabIndex = 52
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column12, Me.Column13, Me.Column14})
        Me.DataGridView1.Location = New System.Drawing.Point(10, 898)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 53
        '
        'lbl21cmbdoctor
        '
        Me.lbl21cmbdoctor.AutoSize = True
        Me.lbl21cmbdoctor.Location = New System.Drawing.Point(520, 369)
        Me.lbl21cmbdoctor.Name = "lbl21cmbdoctor"
        Me.lbl21cmbdoctor.Text = "Account Name"
        '
        'cmbdoctor
        '
        Me.cmbdoctor.Location = New System.Drawing.Point(520, 383)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(160, 20)
        Me.cmbdoctor.TabIndex = 54
        '
        'DataGridView1testname
        '
        Me.DataGridView1testname.AllowUserToAddRows = False
        Me.DataGridView1testname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1testname.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.Column7, Me.Column2, Me.Column1, Me.Column27, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column19, Me.Column28, Me.Column8, Me.Column9, Me.Column10, Me.Column11})
        Me.DataGridView1testname.Location = New System.Drawing.Point(520, 898)
        Me.DataGridView1testname.Name = "DataGridView1testname"
        Me.DataGridView1testname.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1testname.TabIndex = 55
        '
        'Chkpic
        '
        Me.Chkpic.Location = New System.Drawing.Point(690, 383)
        Me.Chkpic.Name = "Chkpic"
        Me.Chkpic.Size = New System.Drawing.Size(160, 20)
        Me.Chkpic.TabIndex = 56
        Me.Chkpic.Text = "Photo"
        Me.Chkpic.UseVisualStyleBackColor = True
        '
        'lbl21txtregmaxbillno
        '
        Me.lbl21txtregmaxbillno.AutoSize = True
        Me.lbl21txtregmaxbillno.Location = New System.Drawing.Point(860, 369)
        Me.lbl21txtregmaxbillno.Name = "lbl21txtregmaxbillno"
        Me.lbl21txtregmaxbillno.Text = "Reg Max Bill No"
        '
        'txtregmaxbillno
        '
        Me.txtregmaxbillno.Location = New System.Drawing.Point(860, 383)
        Me.txtregmaxbillno.Name = "txtregmaxbillno"
        Me.txtregmaxbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtregmaxbillno.TabIndex = 57
        Me.txtregmaxbillno.Text = "0"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(10, 428)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 58
        Me.CheckBox1.Text = "Test List"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3.Location = New System.Drawing.Point(180, 428)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker3.TabIndex = 59
        '
        'lbl21txtrelativename
        '
        Me.lbl21txtrelativename.AutoSize = True
        Me.lbl21txtrelativename.Location = New System.Drawing.Point(350, 414)
        Me.lbl21txtrelativename.Name = "lbl21txtrelativename"
        Me.lbl21txtrelativename.Text = "Relative Name"
        '
        'txtrelativename
        '
        Me.txtrelativename.Location = New System.Drawing.Point(350, 428)
        Me.txtrelativename.Name = "txtrelativename"
        Me.txtrelativename.Size = New System.Drawing.Size(160, 20)
        Me.txtrelativename.TabIndex = 60
        '
        'lbl21txtyearmonthday
        '
        Me.lbl21txtyearmonthday.AutoSize = True
        Me.lbl21txtyearmonthday.Location = New System.Drawing.Point(520, 414)
        Me.lbl21txtyearmonthday.Name = "lbl21txtyearmonthday"
        Me.lbl21txtyearmonthday.Text = "Year Month Day"
        '
        'txtyearmonthday
        '
        Me.txtyearmonthday.Location = New System.Drawing.Point(520, 428)
        Me.txtyearmonthday.Name = "txtyearmonthday"
        Me.txtyearmonthday.Size = New System.Drawing.Size(160, 20)
        Me.txtyearmonthday.TabIndex = 61
        '
        'chkautoregno
        '
        Me.chkautoregno.Location = New System.Drawing.Point(690, 428)
        Me.chkautoregno.Name = "chkautoregno"
        Me.chkautoregno.Size = New System.Drawing.Size(160, 20)
        Me.chkautoregno.TabIndex = 62
        Me.chkautoregno.Text = "Auto Reg No"
        Me.chkautoregno.UseVisualStyleBackColor = True
        '
        'btnreprint
        '
        Me.btnreprint.Location = New System.Drawing.Point(860, 428)
        Me.btnreprint.Name = "btnreprint"
        Me.btnreprint.Size = New System.Drawing.Size(160, 25)
        Me.btnreprint.TabIndex = 63
        Me.btnreprint.Text = "Reprint"
        Me.btnreprint.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(10, 473)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 64
        '
        'lbl21txttotalcashrec
        '
        Me.lbl21txttotalcashrec.AutoSize = True
        Me.lbl21txttotalcashrec.Location = New System.Drawing.Point(180, 459)
        Me.lbl21txttotalcashrec.Name = "lbl21txttotalcashrec"
        Me.lbl21txttotalcashrec.Text = "Total Cash Received"
        '
        'txttotalcashrec
        '
        Me.txttotalcashrec.Location = New System.Drawing.Point(180, 473)
        Me.txttotalcashrec.Name = "txttotalcashrec"
        Me.txttotalcashrec.Size = New System.Drawing.Size(160, 20)
        Me.txttotalcashrec.TabIndex = 65
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(350, 473)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox7.TabIndex = 66
        Me.CheckBox7.Text = "Payment"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Location = New System.Drawing.Point(10, 1088)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox10.TabIndex = 67
        Me.GroupBox10.Text = "Payment"
        '
        'GroupBox11
        '
        Me.GroupBox11.Location = New System.Drawing.Point(350, 1088)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox11.TabIndex = 68
        Me.GroupBox11.Text = "Details"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(520, 473)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(160, 25)
        Me.Button15.TabIndex = 69
        Me.Button15.Text = "Update Sample"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'lbl21ComboBox17
        '
        Me.lbl21ComboBox17.AutoSize = True
        Me.lbl21ComboBox17.Location = New System.Drawing.Point(690, 459)
        Me.lbl21ComboBox17.Name = "lbl21ComboBox17"
        Me.lbl21ComboBox17.Text = "Pay Mode Change"
        '
        'ComboBox17
        '
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Location = New System.Drawing.Point(690, 473)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox17.TabIndex = 70
        '
        'CheckBox11
        '
        Me.CheckBox11.Location = New System.Drawing.Point(860, 473)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox11.TabIndex = 71
        Me.CheckBox11.Text = "Details"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(10, 503)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox8.TabIndex = 72
        Me.CheckBox8.Text = "Doctor"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(180, 503)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox9.TabIndex = 73
        Me.CheckBox9.Text = "Today's Patients"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'lblcashexpcted
        '
        Me.lblcashexpcted.Location = New System.Drawing.Point(350, 503)
        Me.lblcashexpcted.Name = "lblcashexpcted"
        Me.lblcashexpcted.Size = New System.Drawing.Size(160, 20)
        Me.lblcashexpcted.TabIndex = 74
        Me.lblcashexpcted.Text = ""
        '
        'lblotherexpected
        '
        Me.lblotherexpected.Location = New System.Drawing.Point(520, 503)
        Me.lblotherexpected.Name = "lblotherexpected"
        Me.lblotherexpected.Size = New System.Drawing.Size(160, 20)
        Me.lblotherexpected.TabIndex = 75
        Me.lblotherexpected.Text = ""
        '
        'DataGridView2showsamplentry
        '
        Me.DataGridView2showsamplentry.AllowUserToAddRows = False
        Me.DataGridView2showsamplentry.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2showsamplentry.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column17, Me.Column18, Me.Column20, Me.Column21})
        Me.DataGridView2showsamplentry.Location = New System.Drawing.Point(10, 1188)
        Me.DataGridView2showsamplentry.Name = "DataGridView2showsamplentry"
        Me.DataGridView2showsamplentry.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView2showsamplentry.TabIndex = 76
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(690, 503)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox10.TabIndex = 77
        Me.CheckBox10.Text = "Edit Sample"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(860, 503)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 78
        Me.Button3.Text = "Show Samples"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'lbl21cmbpatientfindtype
        '
        Me.lbl21cmbpatientfindtype.AutoSize = True
        Me.lbl21cmbpatientfindtype.Location = New System.Drawing.Point(10, 534)
        Me.lbl21cmbpatientfindtype.Name = "lbl21cmbpatientfindtype"
        Me.lbl21cmbpatientfindtype.Text = "Patient Find Type"
        '
        'cmbpatientfindtype
        '
        Me.cmbpatientfindtype.FormattingEnabled = True
        Me.cmbpatientfindtype.Location = New System.Drawing.Point(10, 548)
        Me.cmbpatientfindtype.Name = "cmbpatientfindtype"
        Me.cmbpatientfindtype.Size = New System.Drawing.Size(160, 21)
        Me.cmbpatientfindtype.TabIndex = 79
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(180, 548)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(160, 20)
        Me.Label23.TabIndex = 80
        Me.Label23.Text = ""
        '
        'lbl21DateTimePicker3dob
        '
        Me.lbl21DateTimePicker3dob.AutoSize = True
        Me.lbl21DateTimePicker3dob.Location = New System.Drawing.Point(350, 534)
        Me.lbl21DateTimePicker3dob.Name = "lbl21DateTimePicker3dob"
        Me.lbl21DateTimePicker3dob.Text = "Date of Birth"
        '
        'DateTimePicker3dob
        '
        Me.DateTimePicker3dob.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3dob.Location = New System.Drawing.Point(350, 548)
        Me.DateTimePicker3dob.Name = "DateTimePicker3dob"
        Me.DateTimePicker3dob.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker3dob.TabIndex = 81
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(520, 1188)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox1.TabIndex = 82
        Me.GroupBox1.Text = "Payment"
        '
        'lbl21cmbtestcode
        '
        Me.lbl21cmbtestcode.AutoSize = True
        Me.lbl21cmbtestcode.Location = New System.Drawing.Point(520, 534)
        Me.lbl21cmbtestcode.Name = "lbl21cmbtestcode"
        Me.lbl21cmbtestcode.Text = "Test Code"
        '
        'cmbtestcode
        '
        Me.cmbtestcode.FormattingEnabled = True
        Me.cmbtestcode.Location = New System.Drawing.Point(520, 548)
        Me.cmbtestcode.Name = "cmbtestcode"
        Me.cmbtestcode.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestcode.TabIndex = 83
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(690, 548)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(160, 20)
        Me.Label19.TabIndex = 84
        Me.Label19.Text = ""
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(860, 548)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(160, 20)
        Me.Label24.TabIndex = 85
        Me.Label24.Text = ""
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(10, 593)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(160, 20)
        Me.Label55.TabIndex = 86
        Me.Label55.Text = ""
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(180, 593)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(160, 20)
        Me.Label56.TabIndex = 87
        Me.Label56.Text = ""
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(350, 593)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton1.TabIndex = 88
        Me.RadioButton1.Text = "Cash"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(520, 593)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton2.TabIndex = 89
        Me.RadioButton2.Text = "Discount"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'lbl21ComboBox2
        '
        Me.lbl21ComboBox2.AutoSize = True
        Me.lbl21ComboBox2.Location = New System.Drawing.Point(690, 579)
        Me.lbl21ComboBox2.Name = "lbl21ComboBox2"
        Me.lbl21ComboBox2.Text = "Parameter"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(690, 593)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox2.TabIndex = 90
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(860, 593)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox4.TabIndex = 91
        Me.CheckBox4.Text = "Test Details"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(10, 638)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 92
        Me.Button5.Text = "Repair Table"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'lbl21ComboBox3
        '
        Me.lbl21ComboBox3.AutoSize = True
        Me.lbl21ComboBox3.Location = New System.Drawing.Point(180, 624)
        Me.lbl21ComboBox3.Name = "lbl21ComboBox3"
        Me.lbl21ComboBox3.Text = "Test Name"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(180, 638)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox3.TabIndex = 93
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(10, 1378)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox4.TabIndex = 94
        Me.GroupBox4.Text = ""
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(350, 638)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(160, 20)
        Me.TextBox4.TabIndex = 95
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(520, 638)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(160, 20)
        Me.Label47.TabIndex = 96
        Me.Label47.Text = "Label47"
        Me.Label47.Visible = False
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(690, 638)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(160, 20)
        Me.Label50.TabIndex = 97
        Me.Label50.Text = "Label50"
        Me.Label50.Visible = False
        '
        'Label4time
        '
        Me.Label4time.Location = New System.Drawing.Point(860, 638)
        Me.Label4time.Name = "Label4time"
        Me.Label4time.Size = New System.Drawing.Size(160, 20)
        Me.Label4time.TabIndex = 98
        Me.Label4time.Text = ""
        '
        'Column12
        '
        Me.Column12.HeaderText = "Doctor"
        Me.Column12.Name = "Column12"
        '
        'Column13
        '
        Me.Column13.HeaderText = "Qualification"
        Me.Column13.Name = "Column13"
        '
        'Column14
        '
        Me.Column14.HeaderText = "Mobile 2"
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
        Me.Column17.HeaderText = "Id No"
        Me.Column17.Name = "Column17"
        '
        'Column18
        '
        Me.Column18.HeaderText = "Receive Date"
        Me.Column18.Name = "Column18"
        '
        'Column20
        '
        Me.Column20.HeaderText = "Reg No"
        Me.Column20.Name = "Column20"
        '
        'Column21
        '
        Me.Column21.HeaderText = "Patient Name"
        Me.Column21.Name = "Column21"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 668)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 20)
        Me.Label4.TabIndex = 99
        Me.Label4.Text = ""
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(180, 668)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox6.TabIndex = 100
        Me.CheckBox6.Text = "CheckBox6"
        Me.CheckBox6.Visible = False
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(350, 668)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(160, 20)
        Me.TextBox3.TabIndex = 101
        Me.TextBox3.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(520, 668)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 102
        Me.Button4.Text = "Button4"
        Me.Button4.Visible = False
        Me.Button4.UseVisualStyleBackColor = True
        '
        'sampleentry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 910)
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
        Me.Controls.Add(Me.lbl21ComboBox3)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.lbl21ComboBox2)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.cmbtestcode)
        Me.Controls.Add(Me.lbl21cmbtestcode)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DateTimePicker3dob)
        Me.Controls.Add(Me.lbl21DateTimePicker3dob)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.cmbpatientfindtype)
        Me.Controls.Add(Me.lbl21cmbpatientfindtype)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.DataGridView2showsamplentry)
        Me.Controls.Add(Me.lblotherexpected)
        Me.Controls.Add(Me.lblcashexpcted)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.CheckBox11)
        Me.Controls.Add(Me.ComboBox17)
        Me.Controls.Add(Me.lbl21ComboBox17)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.txttotalcashrec)
        Me.Controls.Add(Me.lbl21txttotalcashrec)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.btnreprint)
        Me.Controls.Add(Me.chkautoregno)
        Me.Controls.Add(Me.txtyearmonthday)
        Me.Controls.Add(Me.lbl21txtyearmonthday)
        Me.Controls.Add(Me.txtrelativename)
        Me.Controls.Add(Me.lbl21txtrelativename)
        Me.Controls.Add(Me.DateTimePicker3)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.txtregmaxbillno)
        Me.Controls.Add(Me.lbl21txtregmaxbillno)
        Me.Controls.Add(Me.Chkpic)
        Me.Controls.Add(Me.DataGridView1testname)
        Me.Controls.Add(Me.cmbdoctor)
        Me.Controls.Add(Me.lbl21cmbdoctor)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.txtratenew)
        Me.Controls.Add(Me.lbl21txtratenew)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtcashrecnew)
        Me.Controls.Add(Me.lbl21txtcashrecnew)
        Me.Controls.Add(Me.txtotherrecnew)
        Me.Controls.Add(Me.lbl21txtotherrecnew)
        Me.Controls.Add(Me.txtduesnew)
        Me.Controls.Add(Me.lbl21txtduesnew)
        Me.Controls.Add(Me.txttestnamenew)
        Me.Controls.Add(Me.lbl21txttestnamenew)
        Me.Controls.Add(Me.txtchergenew)
        Me.Controls.Add(Me.lbl21txtchergenew)
        Me.Controls.Add(Me.txttotalnew)
        Me.Controls.Add(Me.lbl21txttotalnew)
        Me.Controls.Add(Me.txtcdisnew)
        Me.Controls.Add(Me.lbl21txtcdisnew)
        Me.Controls.Add(Me.txtdrdisnew)
        Me.Controls.Add(Me.lbl21txtdrdisnew)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.txtdiscountdrper)
        Me.Controls.Add(Me.lbl21txtdiscountdrper)
        Me.Controls.Add(Me.txtdiscountdramt)
        Me.Controls.Add(Me.lbl21txtdiscountdramt)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.cmbotherpaytype)
        Me.Controls.Add(Me.lbl21cmbotherpaytype)
        Me.Controls.Add(Me.cmbregnoday)
        Me.Controls.Add(Me.lbl21cmbregnoday)
        Me.Controls.Add(Me.txtmanualregno)
        Me.Controls.Add(Me.lbl21txtmanualregno)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.txttokenno)
        Me.Controls.Add(Me.lbl21txttokenno)
        Me.Controls.Add(Me.lblusermake)
        Me.Controls.Add(Me.txtconsl)
        Me.Controls.Add(Me.lbl21txtconsl)
        Me.Controls.Add(Me.cmbgender)
        Me.Controls.Add(Me.lbl21cmbgender)
        Me.Controls.Add(Me.txtcashpay)
        Me.Controls.Add(Me.lbl21txtcashpay)
        Me.Controls.Add(Me.txtotherpay)
        Me.Controls.Add(Me.lbl21txtotherpay)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.cmbtestname)
        Me.Controls.Add(Me.lbl21cmbtestname)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.lbl21cmbregno)
        Me.Controls.Add(Me.cmbpatient)
        Me.Controls.Add(Me.lbl21cmbpatient)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.lbl21DateTimePicker2)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.cmbgroup)
        Me.Controls.Add(Me.lbl21cmbgroup)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.txtdue)
        Me.Controls.Add(Me.lbl21txtdue)
        Me.Controls.Add(Me.txtpaidamt)
        Me.Controls.Add(Me.lbl21txtpaidamt)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.lbl21txtnetamt)
        Me.Controls.Add(Me.txtdisamt)
        Me.Controls.Add(Me.lbl21txtdisamt)
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.lbl21txtdisper)
        Me.Controls.Add(Me.txttotalamt)
        Me.Controls.Add(Me.lbl21txttotalamt)
        Me.Controls.Add(Me.cmbperson)
        Me.Controls.Add(Me.lbl21cmbperson)
        Me.Controls.Add(Me.DataGridView1username)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.lbl21txtaddress)
        Me.Controls.Add(Me.txtnic)
        Me.Controls.Add(Me.lbl21txtnic)
        Me.Controls.Add(Me.txtmob)
        Me.Controls.Add(Me.lbl21txtmob)
        Me.Controls.Add(Me.cmbyear)
        Me.Controls.Add(Me.lbl21cmbyear)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.lbl21txtage)
        Me.Controls.Add(Me.DATETIMEPIKER1testbooking)
        Me.Controls.Add(Me.lbl21DATETIMEPIKER1testbooking)
        Me.Controls.Add(Me.txtidno)
        Me.Controls.Add(Me.lbl21txtidno)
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
    Friend WithEvents lbl21ComboBox17 As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtidno As System.Windows.Forms.Label
    Friend WithEvents lbl21DATETIMEPIKER1testbooking As System.Windows.Forms.Label
    Friend WithEvents lbl21txtage As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbyear As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmob As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnic As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbperson As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotalamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdisper As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdisamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpaidamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdue As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgroup As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbpatient As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbregno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtestname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtotherpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcashpay As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgender As System.Windows.Forms.Label
    Friend WithEvents lbl21txtconsl As System.Windows.Forms.Label
    Friend WithEvents lbl21txttokenno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmanualregno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbregnoday As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbotherpaytype As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdiscountdramt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdiscountdrper As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdrdisnew As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcdisnew As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotalnew As System.Windows.Forms.Label
    Friend WithEvents lbl21txtchergenew As System.Windows.Forms.Label
    Friend WithEvents lbl21txttestnamenew As System.Windows.Forms.Label
    Friend WithEvents lbl21txtduesnew As System.Windows.Forms.Label
    Friend WithEvents lbl21txtotherrecnew As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcashrecnew As System.Windows.Forms.Label
    Friend WithEvents lbl21txtratenew As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbdoctor As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregmaxbillno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrelativename As System.Windows.Forms.Label
    Friend WithEvents lbl21txtyearmonthday As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotalcashrec As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbpatientfindtype As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker3dob As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtestcode As System.Windows.Forms.Label
    Friend WithEvents lbl21ComboBox2 As System.Windows.Forms.Label
    Friend WithEvents lbl21ComboBox3 As System.Windows.Forms.Label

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
