<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class opd
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbtime = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtime = New System.Windows.Forms.Label()
        Me.cmbdays = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbdays = New System.Windows.Forms.Label()
        Me.cnbdose = New System.Windows.Forms.ComboBox()
        Me.lbl21cnbdose = New System.Windows.Forms.Label()
        Me.RichTextBox3examation = New System.Windows.Forms.RichTextBox()
        Me.grouptestname = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DataGridView1testname = New System.Windows.Forms.DataGridView()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.txtbarcode = New System.Windows.Forms.TextBox()
        Me.lbl21txtbarcode = New System.Windows.Forms.Label()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregno = New System.Windows.Forms.Label()
        Me.txtremarks1 = New System.Windows.Forms.DateTimePicker()
        Me.lbl21txtremarks1 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.h1 = New System.Windows.Forms.RichTextBox()
        Me.h2 = New System.Windows.Forms.RichTextBox()
        Me.h3 = New System.Windows.Forms.RichTextBox()
        Me.h4 = New System.Windows.Forms.RichTextBox()
        Me.h5 = New System.Windows.Forms.RichTextBox()
        Me.h6 = New System.Windows.Forms.RichTextBox()
        Me.h7 = New System.Windows.Forms.RichTextBox()
        Me.h8 = New System.Windows.Forms.RichTextBox()
        Me.h9 = New System.Windows.Forms.RichTextBox()
        Me.h10 = New System.Windows.Forms.RichTextBox()
        Me.h11 = New System.Windows.Forms.RichTextBox()
        Me.h12 = New System.Windows.Forms.RichTextBox()
        Me.txtopdno = New System.Windows.Forms.TextBox()
        Me.lbl21txtopdno = New System.Windows.Forms.Label()
        Me.txtayshmanopdno = New System.Windows.Forms.TextBox()
        Me.lbl21txtayshmanopdno = New System.Windows.Forms.Label()
        Me.picture1photo = New System.Windows.Forms.PictureBox()
        Me.lblusermake = New System.Windows.Forms.Label()
        Me.Chkpic = New System.Windows.Forms.CheckBox()
        Me.cmboldregno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmboldregno = New System.Windows.Forms.Label()
        Me.cmbdoctorname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbdoctorname = New System.Windows.Forms.Label()
        Me.txtmail = New System.Windows.Forms.TextBox()
        Me.lbl21txtmail = New System.Windows.Forms.Label()
        Me.txtpaidfee = New System.Windows.Forms.TextBox()
        Me.lbl21txtpaidfee = New System.Windows.Forms.Label()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtmob1 = New System.Windows.Forms.Label()
        Me.txtstate = New System.Windows.Forms.TextBox()
        Me.lbl21txtstate = New System.Windows.Forms.Label()
        Me.txtcity = New System.Windows.Forms.TextBox()
        Me.lbl21txtcity = New System.Windows.Forms.Label()
        Me.datetimetxtdateofbirth = New System.Windows.Forms.DateTimePicker()
        Me.lbl21datetimetxtdateofbirth = New System.Windows.Forms.Label()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgender = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.lbl21txtage = New System.Windows.Forms.Label()
        Me.txtweight = New System.Windows.Forms.TextBox()
        Me.lbl21txtweight = New System.Windows.Forms.Label()
        Me.txtheight = New System.Windows.Forms.TextBox()
        Me.lbl21txtheight = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtnameofrelation = New System.Windows.Forms.TextBox()
        Me.lbl21txtnameofrelation = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.txtpatientqueno = New System.Windows.Forms.TextBox()
        Me.lbl21txtpatientqueno = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.BTNEDIT = New System.Windows.Forms.Button()
        Me.btndone = New System.Windows.Forms.Button()
        Me.DataGridView1diagnocis = New System.Windows.Forms.DataGridView()
        Me.txtroomno = New System.Windows.Forms.TextBox()
        Me.lbl21txtroomno = New System.Windows.Forms.Label()
        Me.RichTextBox1doctor = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2clinic = New System.Windows.Forms.RichTextBox()
        Me.txttestname = New System.Windows.Forms.TextBox()
        Me.lbl21txttestname = New System.Windows.Forms.Label()
        Me.DataGridView1labtest = New System.Windows.Forms.DataGridView()
        Me.cmbmedicine = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbmedicine = New System.Windows.Forms.Label()
        Me.chkcurrentmedi = New System.Windows.Forms.CheckBox()
        Me.cmbdiagnosisname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbdiagnosisname = New System.Windows.Forms.Label()
        Me.txtsearchregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtsearchregno = New System.Windows.Forms.Label()
        Me.DateTimePicker1opddate = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1opddate = New System.Windows.Forms.Label()
        Me.RichTextBox2diagnosis = New System.Windows.Forms.RichTextBox()
        Me.txtpatientremarks = New System.Windows.Forms.TextBox()
        Me.lbl21txtpatientremarks = New System.Windows.Forms.Label()
        Me.txtregmaxbillno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregmaxbillno = New System.Windows.Forms.Label()
        Me.txtspo2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtspo2 = New System.Windows.Forms.Label()
        Me.txtpmrb = New System.Windows.Forms.TextBox()
        Me.lbl21txtpmrb = New System.Windows.Forms.Label()
        Me.txtyear = New System.Windows.Forms.TextBox()
        Me.lbl21txtyear = New System.Windows.Forms.Label()
        Me.txtrighteyeedit = New System.Windows.Forms.TextBox()
        Me.lbl21txtrighteyeedit = New System.Windows.Forms.Label()
        Me.txtlefteyeedit = New System.Windows.Forms.TextBox()
        Me.lbl21txtlefteyeedit = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.chkpatientdocupload = New System.Windows.Forms.CheckBox()
        Me.txtuploaddocname = New System.Windows.Forms.TextBox()
        Me.lbl21txtuploaddocname = New System.Windows.Forms.Label()
        Me.PictureBox2uploaddoc = New System.Windows.Forms.PictureBox()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DataGridView1regidnumber = New System.Windows.Forms.DataGridView()
        Me.DataGridView1opdregno = New System.Windows.Forms.DataGridView()
        Me.BTNDELETE = New System.Windows.Forms.Button()
        Me.cmbtestname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtestname = New System.Windows.Forms.Label()
        Me.cmbtestcode = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtestcode = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.MaskedTextimetime = New System.Windows.Forms.MaskedTextBox()
        Me.lbl21MaskedTextimetime = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.groupparyinfo1 = New System.Windows.Forms.GroupBox()
        Me.grouptestname.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.groupparyinfo1.SuspendLayout()
        CType(Me.DataGridView1testname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture1photo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1diagnocis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1labtest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2uploaddoc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1regidnumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1opdregno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl21cmbtime
        '
        Me.lbl21cmbtime.AutoSize = True
        Me.lbl21cmbtime.Location = New System.Drawing.Point(10, 9)
        Me.lbl21cmbtime.Name = "lbl21cmbtime"
        Me.lbl21cmbtime.Text = "Time"
        '
        'cmbtime
        '
        Me.cmbtime.FormattingEnabled = True
        Me.cmbtime.Location = New System.Drawing.Point(10, 23)
        Me.cmbtime.Name = "cmbtime"
        Me.cmbtime.Size = New System.Drawing.Size(160, 21)
        Me.cmbtime.TabIndex = 0
        '
        'lbl21cmbdays
        '
        Me.lbl21cmbdays.AutoSize = True
        Me.lbl21cmbdays.Location = New System.Drawing.Point(180, 9)
        Me.lbl21cmbdays.Name = "lbl21cmbdays"
        Me.lbl21cmbdays.Text = "Days"
        '
        'cmbdays
        '
        Me.cmbdays.FormattingEnabled = True
        Me.cmbdays.Location = New System.Drawing.Point(180, 23)
        Me.cmbdays.Name = "cmbdays"
        Me.cmbdays.Size = New System.Drawing.Size(160, 21)
        Me.cmbdays.TabIndex = 1
        '
        'lbl21cnbdose
        '
        Me.lbl21cnbdose.AutoSize = True
        Me.lbl21cnbdose.Location = New System.Drawing.Point(350, 9)
        Me.lbl21cnbdose.Name = "lbl21cnbdose"
        Me.lbl21cnbdose.Text = "Dose"
        '
        'cnbdose
        '
        Me.cnbdose.FormattingEnabled = True
        Me.cnbdose.Location = New System.Drawing.Point(350, 23)
        Me.cnbdose.Name = "cnbdose"
        Me.cnbdose.Size = New System.Drawing.Size(160, 21)
        Me.cnbdose.TabIndex = 2
        '
        'RichTextBox3examation
        '
        Me.RichTextBox3examation.Location = New System.Drawing.Point(10, 468)
        Me.RichTextBox3examation.Name = "RichTextBox3examation"
        Me.RichTextBox3examation.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox3examation.TabIndex = 3
        '
        'grouptestname
        '
        Me.grouptestname.Location = New System.Drawing.Point(350, 468)
        Me.grouptestname.Name = "grouptestname"
        Me.grouptestname.Size = New System.Drawing.Size(330, 90)
        Me.grouptestname.TabIndex = 4
        Me.grouptestname.Text = ""
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(520, 23)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Hide Test Group"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'DataGridView1testname
        '
        Me.DataGridView1testname.AllowUserToAddRows = False
        Me.DataGridView1testname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1testname.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9})
        Me.DataGridView1testname.Location = New System.Drawing.Point(10, 568)
        Me.DataGridView1testname.Name = "DataGridView1testname"
        Me.DataGridView1testname.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1testname.TabIndex = 6
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(520, 568)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox1.TabIndex = 7
        '
        'lbl21txtbarcode
        '
        Me.lbl21txtbarcode.AutoSize = True
        Me.lbl21txtbarcode.Location = New System.Drawing.Point(690, 9)
        Me.lbl21txtbarcode.Name = "lbl21txtbarcode"
        Me.lbl21txtbarcode.Text = "Barcode"
        '
        'txtbarcode
        '
        Me.txtbarcode.Location = New System.Drawing.Point(690, 23)
        Me.txtbarcode.Name = "txtbarcode"
        Me.txtbarcode.Size = New System.Drawing.Size(160, 20)
        Me.txtbarcode.TabIndex = 8
        '
        'lbl21txtregno
        '
        Me.lbl21txtregno.AutoSize = True
        Me.lbl21txtregno.Location = New System.Drawing.Point(860, 9)
        Me.lbl21txtregno.Name = "lbl21txtregno"
        Me.lbl21txtregno.Text = "Reg No"
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(860, 23)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 9
        '
        'lbl21txtremarks1
        '
        Me.lbl21txtremarks1.AutoSize = True
        Me.lbl21txtremarks1.Location = New System.Drawing.Point(10, 54)
        Me.lbl21txtremarks1.Name = "lbl21txtremarks1"
        Me.lbl21txtremarks1.Text = "Remarks Date"
        '
        'txtremarks1
        '
        Me.txtremarks1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtremarks1.Location = New System.Drawing.Point(10, 68)
        Me.txtremarks1.Name = "txtremarks1"
        Me.txtremarks1.Size = New System.Drawing.Size(160, 20)
        Me.txtremarks1.TabIndex = 10
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(180, 68)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 11
        Me.CheckBox1.Text = "Print Preview"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'h1
        '
        Me.h1.Location = New System.Drawing.Point(10, 758)
        Me.h1.Name = "h1"
        Me.h1.Size = New System.Drawing.Size(330, 90)
        Me.h1.TabIndex = 12
        '
        'h2
        '
        Me.h2.Location = New System.Drawing.Point(350, 758)
        Me.h2.Name = "h2"
        Me.h2.Size = New System.Drawing.Size(330, 90)
        Me.h2.TabIndex = 13
        '
        'h3
        '
        Me.h3.Location = New System.Drawing.Point(690, 758)
        Me.h3.Name = "h3"
        Me.h3.Size = New System.Drawing.Size(330, 90)
        Me.h3.TabIndex = 14
        '
        'h4
        '
        Me.h4.Location = New System.Drawing.Point(10, 858)
        Me.h4.Name = "h4"
        Me.h4.Size = New System.Drawing.Size(330, 90)
        Me.h4.TabIndex = 15
        '
        'h5
        '
        Me.h5.Location = New System.Drawing.Point(350, 858)
        Me.h5.Name = "h5"
        Me.h5.Size = New System.Drawing.Size(330, 90)
        Me.h5.TabIndex = 16
        '
        'h6
        '
        Me.h6.Location = New System.Drawing.Point(690, 858)
        Me.h6.Name = "h6"
        Me.h6.Size = New System.Drawing.Size(330, 90)
        Me.h6.TabIndex = 17
        '
        'h7
        '
        Me.h7.Location = New System.Drawing.Point(10, 958)
        Me.h7.Name = "h7"
        Me.h7.Size = New System.Drawing.Size(330, 90)
        Me.h7.TabIndex = 18
        '
        'h8
        '
        Me.h8.Location = New System.Drawing.Point(350, 958)
        Me.h8.Name = "h8"
        Me.h8.Size = New System.Drawing.Size(330, 90)
        Me.h8.TabIndex = 19
        '
        'h9
        '
        Me.h9.Location = New System.Drawing.Point(690, 958)
        Me.h9.Name = "h9"
        Me.h9.Size = New System.Drawing.Size(330, 90)
        Me.h9.TabIndex = 20
        '
        'h10
        '
        Me.h10.Location = New System.Drawing.Point(10, 1058)
        Me.h10.Name = "h10"
        Me.h10.Size = New System.Drawing.Size(330, 90)
        Me.h10.TabIndex = 21
        '
        'h11
        '
        Me.h11.Location = New System.Drawing.Point(350, 1058)
        Me.h11.Name = "h11"
        Me.h11.Size = New System.Drawing.Size(330, 90)
        Me.h11.TabIndex = 22
        '
        'h12
        '
        Me.h12.Location = New System.Drawing.Point(690, 1058)
        Me.h12.Name = "h12"
        Me.h12.Size = New System.Drawing.Size(330, 90)
        Me.h12.TabIndex = 23
        '
        'lbl21txtopdno
        '
        Me.lbl21txtopdno.AutoSize = True
        Me.lbl21txtopdno.Location = New System.Drawing.Point(350, 54)
        Me.lbl21txtopdno.Name = "lbl21txtopdno"
        Me.lbl21txtopdno.Text = "Opd No"
        '
        'txtopdno
        '
        Me.txtopdno.Location = New System.Drawing.Point(350, 68)
        Me.txtopdno.Name = "txtopdno"
        Me.txtopdno.Size = New System.Drawing.Size(160, 20)
        Me.txtopdno.TabIndex = 24
        '
        'lbl21txtayshmanopdno
        '
        Me.lbl21txtayshmanopdno.AutoSize = True
        Me.lbl21txtayshmanopdno.Location = New System.Drawing.Point(520, 54)
        Me.lbl21txtayshmanopdno.Name = "lbl21txtayshmanopdno"
        Me.lbl21txtayshmanopdno.Text = "Ayshman Opd No"
        '
        'txtayshmanopdno
        '
        Me.txtayshmanopdno.Location = New System.Drawing.Point(520, 68)
        Me.txtayshmanopdno.Name = "txtayshmanopdno"
        Me.txtayshmanopdno.Size = New System.Drawing.Size(160, 20)
        Me.txtayshmanopdno.TabIndex = 25
        '
        'picture1photo
        '
        Me.picture1photo.Location = New System.Drawing.Point(10, 1158)
        Me.picture1photo.Name = "picture1photo"
        Me.picture1photo.Size = New System.Drawing.Size(160, 120)
        Me.picture1photo.TabIndex = 26
        '
        'lblusermake
        '
        Me.lblusermake.Location = New System.Drawing.Point(690, 68)
        Me.lblusermake.Name = "lblusermake"
        Me.lblusermake.Size = New System.Drawing.Size(160, 20)
        Me.lblusermake.TabIndex = 27
        Me.lblusermake.Text = "Usermake"
        '
        'Chkpic
        '
        Me.Chkpic.Location = New System.Drawing.Point(860, 68)
        Me.Chkpic.Name = "Chkpic"
        Me.Chkpic.Size = New System.Drawing.Size(160, 20)
        Me.Chkpic.TabIndex = 28
        Me.Chkpic.Text = "Photo"
        Me.Chkpic.UseVisualStyleBackColor = True
        '
        'lbl21cmboldregno
        '
        Me.lbl21cmboldregno.AutoSize = True
        Me.lbl21cmboldregno.Location = New System.Drawing.Point(10, 99)
        Me.lbl21cmboldregno.Name = "lbl21cmboldregno"
        Me.lbl21cmboldregno.Text = "Opd Id No"
        '
        'cmboldregno
        '
        Me.cmboldregno.FormattingEnabled = True
        Me.cmboldregno.Location = New System.Drawing.Point(10, 113)
        Me.cmboldregno.Name = "cmboldregno"
        Me.cmboldregno.Size = New System.Drawing.Size(160, 21)
        Me.cmboldregno.TabIndex = 29
        '
        'lbl21cmbdoctorname
        '
        Me.lbl21cmbdoctorname.AutoSize = True
        Me.lbl21cmbdoctorname.Location = New System.Drawing.Point(180, 99)
        Me.lbl21cmbdoctorname.Name = "lbl21cmbdoctorname"
        Me.lbl21cmbdoctorname.Text = "Doctor Name"
        '
        'cmbdoctorname
        '
        Me.cmbdoctorname.FormattingEnabled = True
        Me.cmbdoctorname.Location = New System.Drawing.Point(180, 113)
        Me.cmbdoctorname.Name = "cmbdoctorname"
        Me.cmbdoctorname.Size = New System.Drawing.Size(160, 21)
        Me.cmbdoctorname.TabIndex = 30
        '
        'lbl21txtmail
        '
        Me.lbl21txtmail.AutoSize = True
        Me.lbl21txtmail.Location = New System.Drawing.Point(350, 99)
        Me.lbl21txtmail.Name = "lbl21txtmail"
        Me.lbl21txtmail.Text = "Mail"
        '
        'txtmail
        '
        Me.txtmail.Location = New System.Drawing.Point(350, 113)
        Me.txtmail.Name = "txtmail"
        Me.txtmail.Size = New System.Drawing.Size(160, 20)
        Me.txtmail.TabIndex = 31
        '
        'lbl21txtpaidfee
        '
        Me.lbl21txtpaidfee.AutoSize = True
        Me.lbl21txtpaidfee.Location = New System.Drawing.Point(520, 99)
        Me.lbl21txtpaidfee.Name = "lbl21txtpaidfee"
        Me.lbl21txtpaidfee.Text = "Paid Fee"
        '
        'txtpaidfee
        '
        Me.txtpaidfee.Location = New System.Drawing.Point(520, 113)
        Me.txtpaidfee.Name = "txtpaidfee"
        Me.txtpaidfee.Size = New System.Drawing.Size(160, 20)
        Me.txtpaidfee.TabIndex = 32
        '
        'lbl21txtmob1
        '
        Me.lbl21txtmob1.AutoSize = True
        Me.lbl21txtmob1.Location = New System.Drawing.Point(690, 99)
        Me.lbl21txtmob1.Name = "lbl21txtmob1"
        Me.lbl21txtmob1.Text = "Mobile 1"
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(690, 113)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(160, 20)
        Me.txtmob1.TabIndex = 33
        '
        'lbl21txtstate
        '
        Me.lbl21txtstate.AutoSize = True
        Me.lbl21txtstate.Location = New System.Drawing.Point(860, 99)
        Me.lbl21txtstate.Name = "lbl21txtstate"
        Me.lbl21txtstate.Text = "State"
        '
        'txtstate
        '
        Me.txtstate.Location = New System.Drawing.Point(860, 113)
        Me.txtstate.Name = "txtstate"
        Me.txtstate.Size = New System.Drawing.Size(160, 20)
        Me.txtstate.TabIndex = 34
        '
        'lbl21txtcity
        '
        Me.lbl21txtcity.AutoSize = True
        Me.lbl21txtcity.Location = New System.Drawing.Point(10, 144)
        Me.lbl21txtcity.Name = "lbl21txtcity"
        Me.lbl21txtcity.Text = "City"
        '
        'txtcity
        '
        Me.txtcity.Location = New System.Drawing.Point(10, 158)
        Me.txtcity.Name = "txtcity"
        Me.txtcity.Size = New System.Drawing.Size(160, 20)
        Me.txtcity.TabIndex = 35
        '
        'lbl21datetimetxtdateofbirth
        '
        Me.lbl21datetimetxtdateofbirth.AutoSize = True
        Me.lbl21datetimetxtdateofbirth.Location = New System.Drawing.Point(180, 144)
        Me.lbl21datetimetxtdateofbirth.Name = "lbl21datetimetxtdateofbirth"
        Me.lbl21datetimetxtdateofbirth.Text = "Date of Birth"
        '
        'datetimetxtdateofbirth
        '
        Me.datetimetxtdateofbirth.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimetxtdateofbirth.Location = New System.Drawing.Point(180, 158)
        Me.datetimetxtdateofbirth.Name = "datetimetxtdateofbirth"
        Me.datetimetxtdateofbirth.Size = New System.Drawing.Size(160, 20)
        Me.datetimetxtdateofbirth.TabIndex = 36
        '
        'lbl21cmbgender
        '
        Me.lbl21cmbgender.AutoSize = True
        Me.lbl21cmbgender.Location = New System.Drawing.Point(350, 144)
        Me.lbl21cmbgender.Name = "lbl21cmbgender"
        Me.lbl21cmbgender.Text = "Gender"
        '
        'cmbgender
        '
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Location = New System.Drawing.Point(350, 158)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(160, 21)
        Me.cmbgender.TabIndex = 37
        '
        'lbl21txtage
        '
        Me.lbl21txtage.AutoSize = True
        Me.lbl21txtage.Location = New System.Drawing.Point(520, 144)
        Me.lbl21txtage.Name = "lbl21txtage"
        Me.lbl21txtage.Text = "Age"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(520, 158)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 38
        '
        'lbl21txtweight
        '
        Me.lbl21txtweight.AutoSize = True
        Me.lbl21txtweight.Location = New System.Drawing.Point(690, 144)
        Me.lbl21txtweight.Name = "lbl21txtweight"
        Me.lbl21txtweight.Text = "Weight"
        '
        'txtweight
        '
        Me.txtweight.Location = New System.Drawing.Point(690, 158)
        Me.txtweight.Name = "txtweight"
        Me.txtweight.Size = New System.Drawing.Size(160, 20)
        Me.txtweight.TabIndex = 39
        '
        'lbl21txtheight
        '
        Me.lbl21txtheight.AutoSize = True
        Me.lbl21txtheight.Location = New System.Drawing.Point(860, 144)
        Me.lbl21txtheight.Name = "lbl21txtheight"
        Me.lbl21txtheight.Text = "Height"
        '
        'txtheight
        '
        Me.txtheight.Location = New System.Drawing.Point(860, 158)
        Me.txtheight.Name = "txtheight"
        Me.txtheight.Size = New System.Drawing.Size(160, 20)
        Me.txtheight.TabIndex = 40
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(10, 189)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(10, 203)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress1.TabIndex = 41
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(180, 203)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(160, 20)
        Me.Label21.TabIndex = 42
        Me.Label21.Text = ""
        '
        'lbl21txtnameofrelation
        '
        Me.lbl21txtnameofrelation.AutoSize = True
        Me.lbl21txtnameofrelation.Location = New System.Drawing.Point(350, 189)
        Me.lbl21txtnameofrelation.Name = "lbl21txtnameofrelation"
        Me.lbl21txtnameofrelation.Text = "Name of Relation"
        '
        'txtnameofrelation
        '
        Me.txtnameofrelation.Location = New System.Drawing.Point(350, 203)
        Me.txtnameofrelation.Name = "txtnameofrelation"
        Me.txtnameofrelation.Size = New System.Drawing.Size(160, 20)
        Me.txtnameofrelation.TabIndex = 43
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(520, 189)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(520, 203)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 20)
        Me.txtname.TabIndex = 44
        '
        'lbl21txtpatientqueno
        '
        Me.lbl21txtpatientqueno.AutoSize = True
        Me.lbl21txtpatientqueno.Location = New System.Drawing.Point(690, 189)
        Me.lbl21txtpatientqueno.Name = "lbl21txtpatientqueno"
        Me.lbl21txtpatientqueno.Text = "Patient Que No"
        '
        'txtpatientqueno
        '
        Me.txtpatientqueno.Location = New System.Drawing.Point(690, 203)
        Me.txtpatientqueno.Name = "txtpatientqueno"
        Me.txtpatientqueno.Size = New System.Drawing.Size(160, 20)
        Me.txtpatientqueno.TabIndex = 45
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(860, 203)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 46
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'BTNEDIT
        '
        Me.BTNEDIT.Location = New System.Drawing.Point(10, 248)
        Me.BTNEDIT.Name = "BTNEDIT"
        Me.BTNEDIT.Size = New System.Drawing.Size(160, 25)
        Me.BTNEDIT.TabIndex = 47
        Me.BTNEDIT.Text = "EDIT"
        Me.BTNEDIT.UseVisualStyleBackColor = True
        '
        'btndone
        '
        Me.btndone.Location = New System.Drawing.Point(180, 248)
        Me.btndone.Name = "btndone"
        Me.btndone.Size = New System.Drawing.Size(160, 25)
        Me.btndone.TabIndex = 48
        Me.btndone.Text = "Done"
        Me.btndone.UseVisualStyleBackColor = True
        '
        'DataGridView1diagnocis
        '
        Me.DataGridView1diagnocis.AllowUserToAddRows = False
        Me.DataGridView1diagnocis.ColumnCount = 11
        Me.DataGridView1diagnocis.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1diagnocis.Location = New System.Drawing.Point(180, 1158)
        Me.DataGridView1diagnocis.Name = "DataGridView1diagnocis"
        Me.DataGridView1diagnocis.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1diagnocis.TabIndex = 49
        '
        'lbl21txtroomno
        '
        Me.lbl21txtroomno.AutoSize = True
        Me.lbl21txtroomno.Location = New System.Drawing.Point(350, 234)
        Me.lbl21txtroomno.Name = "lbl21txtroomno"
        Me.lbl21txtroomno.Text = "Room No"
        '
        'txtroomno
        '
        Me.txtroomno.Location = New System.Drawing.Point(350, 248)
        Me.txtroomno.Name = "txtroomno"
        Me.txtroomno.Size = New System.Drawing.Size(160, 20)
        Me.txtroomno.TabIndex = 50
        '
        'RichTextBox1doctor
        '
        Me.RichTextBox1doctor.Location = New System.Drawing.Point(690, 1158)
        Me.RichTextBox1doctor.Name = "RichTextBox1doctor"
        Me.RichTextBox1doctor.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox1doctor.TabIndex = 51
        '
        'RichTextBox2clinic
        '
        Me.RichTextBox2clinic.Location = New System.Drawing.Point(10, 1348)
        Me.RichTextBox2clinic.Name = "RichTextBox2clinic"
        Me.RichTextBox2clinic.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox2clinic.TabIndex = 52
        '
        'lbl21txttestname
        '
        Me.lbl21txttestname.AutoSize = True
        Me.lbl21txttestname.Location = New System.Drawing.Point(520, 234)
        Me.lbl21txttestname.Name = "lbl21txttestname"
        Me.lbl21txttestname.Text = "Test Name"
        '
        'txttestname
        '
        Me.txttestname.Location = New System.Drawing.Point(520, 248)
        Me.txttestname.Name = "txttestname"
        Me.txttestname.Size = New System.Drawing.Size(160, 20)
        Me.txttestname.TabIndex = 53
        '
        'DataGridView1labtest
        '
        Me.DataGridView1labtest.AllowUserToAddRows = False
        Me.DataGridView1labtest.ColumnCount = 5
        Me.DataGridView1labtest.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1labtest.Location = New System.Drawing.Point(350, 1348)
        Me.DataGridView1labtest.Name = "DataGridView1labtest"
        Me.DataGridView1labtest.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1labtest.TabIndex = 54
        '
        'lbl21cmbmedicine
        '
        Me.lbl21cmbmedicine.AutoSize = True
        Me.lbl21cmbmedicine.Location = New System.Drawing.Point(690, 234)
        Me.lbl21cmbmedicine.Name = "lbl21cmbmedicine"
        Me.lbl21cmbmedicine.Text = "Medicine"
        '
        'cmbmedicine
        '
        Me.cmbmedicine.FormattingEnabled = True
        Me.cmbmedicine.Location = New System.Drawing.Point(690, 248)
        Me.cmbmedicine.Name = "cmbmedicine"
        Me.cmbmedicine.Size = New System.Drawing.Size(160, 21)
        Me.cmbmedicine.TabIndex = 55
        '
        'chkcurrentmedi
        '
        Me.chkcurrentmedi.Location = New System.Drawing.Point(860, 248)
        Me.chkcurrentmedi.Name = "chkcurrentmedi"
        Me.chkcurrentmedi.Size = New System.Drawing.Size(160, 20)
        Me.chkcurrentmedi.TabIndex = 56
        Me.chkcurrentmedi.Text = "Current Medicine"
        Me.chkcurrentmedi.UseVisualStyleBackColor = True
        '
        'lbl21cmbdiagnosisname
        '
        Me.lbl21cmbdiagnosisname.AutoSize = True
        Me.lbl21cmbdiagnosisname.Location = New System.Drawing.Point(10, 279)
        Me.lbl21cmbdiagnosisname.Name = "lbl21cmbdiagnosisname"
        Me.lbl21cmbdiagnosisname.Text = "Diagnosis Name"
        '
        'cmbdiagnosisname
        '
        Me.cmbdiagnosisname.FormattingEnabled = True
        Me.cmbdiagnosisname.Location = New System.Drawing.Point(10, 293)
        Me.cmbdiagnosisname.Name = "cmbdiagnosisname"
        Me.cmbdiagnosisname.Size = New System.Drawing.Size(160, 21)
        Me.cmbdiagnosisname.TabIndex = 57
        '
        'lbl21txtsearchregno
        '
        Me.lbl21txtsearchregno.AutoSize = True
        Me.lbl21txtsearchregno.Location = New System.Drawing.Point(180, 279)
        Me.lbl21txtsearchregno.Name = "lbl21txtsearchregno"
        Me.lbl21txtsearchregno.Text = "Search Reg No"
        '
        'txtsearchregno
        '
        Me.txtsearchregno.Location = New System.Drawing.Point(180, 293)
        Me.txtsearchregno.Name = "txtsearchregno"
        Me.txtsearchregno.Size = New System.Drawing.Size(160, 20)
        Me.txtsearchregno.TabIndex = 58
        '
        'lbl21DateTimePicker1opddate
        '
        Me.lbl21DateTimePicker1opddate.AutoSize = True
        Me.lbl21DateTimePicker1opddate.Location = New System.Drawing.Point(350, 279)
        Me.lbl21DateTimePicker1opddate.Name = "lbl21DateTimePicker1opddate"
        Me.lbl21DateTimePicker1opddate.Text = "Opd Date"
        '
        'DateTimePicker1opddate
        '
        Me.DateTimePicker1opddate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1opddate.Location = New System.Drawing.Point(350, 293)
        Me.DateTimePicker1opddate.Name = "DateTimePicker1opddate"
        Me.DateTimePicker1opddate.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1opddate.TabIndex = 59
        '
        'RichTextBox2diagnosis
        '
        Me.RichTextBox2diagnosis.Location = New System.Drawing.Point(10, 1538)
        Me.RichTextBox2diagnosis.Name = "RichTextBox2diagnosis"
        Me.RichTextBox2diagnosis.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox2diagnosis.TabIndex = 60
        '
        'lbl21txtpatientremarks
        '
        Me.lbl21txtpatientremarks.AutoSize = True
        Me.lbl21txtpatientremarks.Location = New System.Drawing.Point(520, 279)
        Me.lbl21txtpatientremarks.Name = "lbl21txtpatientremarks"
        Me.lbl21txtpatientremarks.Text = "Patient Remarks"
        '
        'txtpatientremarks
        '
        Me.txtpatientremarks.Location = New System.Drawing.Point(520, 293)
        Me.txtpatientremarks.Name = "txtpatientremarks"
        Me.txtpatientremarks.Size = New System.Drawing.Size(160, 20)
        Me.txtpatientremarks.TabIndex = 61
        '
        'lbl21txtregmaxbillno
        '
        Me.lbl21txtregmaxbillno.AutoSize = True
        Me.lbl21txtregmaxbillno.Location = New System.Drawing.Point(690, 279)
        Me.lbl21txtregmaxbillno.Name = "lbl21txtregmaxbillno"
        Me.lbl21txtregmaxbillno.Text = "Reg Max Bill No"
        '
        'txtregmaxbillno
        '
        Me.txtregmaxbillno.Location = New System.Drawing.Point(690, 293)
        Me.txtregmaxbillno.Name = "txtregmaxbillno"
        Me.txtregmaxbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtregmaxbillno.TabIndex = 62
        '
        'lbl21txtspo2
        '
        Me.lbl21txtspo2.AutoSize = True
        Me.lbl21txtspo2.Location = New System.Drawing.Point(860, 279)
        Me.lbl21txtspo2.Name = "lbl21txtspo2"
        Me.lbl21txtspo2.Text = "SpO2"
        '
        'txtspo2
        '
        Me.txtspo2.Location = New System.Drawing.Point(860, 293)
        Me.txtspo2.Name = "txtspo2"
        Me.txtspo2.Size = New System.Drawing.Size(160, 20)
        Me.txtspo2.TabIndex = 63
        '
        'lbl21txtpmrb
        '
        Me.lbl21txtpmrb.AutoSize = True
        Me.lbl21txtpmrb.Location = New System.Drawing.Point(10, 324)
        Me.lbl21txtpmrb.Name = "lbl21txtpmrb"
        Me.lbl21txtpmrb.Text = "Pmrb"
        '
        'txtpmrb
        '
        Me.txtpmrb.Location = New System.Drawing.Point(10, 338)
        Me.txtpmrb.Name = "txtpmrb"
        Me.txtpmrb.Size = New System.Drawing.Size(160, 20)
        Me.txtpmrb.TabIndex = 64
        '
        'lbl21txtyear
        '
        Me.lbl21txtyear.AutoSize = True
        Me.lbl21txtyear.Location = New System.Drawing.Point(180, 324)
        Me.lbl21txtyear.Name = "lbl21txtyear"
        Me.lbl21txtyear.Text = "Year"
        '
        'txtyear
        '
        Me.txtyear.Location = New System.Drawing.Point(180, 338)
        Me.txtyear.Name = "txtyear"
        Me.txtyear.Size = New System.Drawing.Size(160, 20)
        Me.txtyear.TabIndex = 65
        '
        'lbl21txtrighteyeedit
        '
        Me.lbl21txtrighteyeedit.AutoSize = True
        Me.lbl21txtrighteyeedit.Location = New System.Drawing.Point(350, 324)
        Me.lbl21txtrighteyeedit.Name = "lbl21txtrighteyeedit"
        Me.lbl21txtrighteyeedit.Text = "Right Eye Edit"
        '
        'txtrighteyeedit
        '
        Me.txtrighteyeedit.Location = New System.Drawing.Point(350, 338)
        Me.txtrighteyeedit.Name = "txtrighteyeedit"
        Me.txtrighteyeedit.Size = New System.Drawing.Size(160, 20)
        Me.txtrighteyeedit.TabIndex = 66
        '
        'lbl21txtlefteyeedit
        '
        Me.lbl21txtlefteyeedit.AutoSize = True
        Me.lbl21txtlefteyeedit.Location = New System.Drawing.Point(520, 324)
        Me.lbl21txtlefteyeedit.Name = "lbl21txtlefteyeedit"
        Me.lbl21txtlefteyeedit.Text = "Left Eye Edit"
        '
        'txtlefteyeedit
        '
        Me.txtlefteyeedit.Location = New System.Drawing.Point(520, 338)
        Me.txtlefteyeedit.Name = "txtlefteyeedit"
        Me.txtlefteyeedit.Size = New System.Drawing.Size(160, 20)
        Me.txtlefteyeedit.TabIndex = 67
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(690, 338)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox3.TabIndex = 68
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(860, 338)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox2.TabIndex = 69
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(10, 383)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox4.TabIndex = 70
        Me.CheckBox4.Text = "Hindi Dose"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'chkpatientdocupload
        '
        Me.chkpatientdocupload.Location = New System.Drawing.Point(180, 383)
        Me.chkpatientdocupload.Name = "chkpatientdocupload"
        Me.chkpatientdocupload.Size = New System.Drawing.Size(160, 20)
        Me.chkpatientdocupload.TabIndex = 71
        Me.chkpatientdocupload.Text = "Upload Patient Document"
        Me.chkpatientdocupload.UseVisualStyleBackColor = True
        '
        'lbl21txtuploaddocname
        '
        Me.lbl21txtuploaddocname.AutoSize = True
        Me.lbl21txtuploaddocname.Location = New System.Drawing.Point(350, 369)
        Me.lbl21txtuploaddocname.Name = "lbl21txtuploaddocname"
        Me.lbl21txtuploaddocname.Text = "Document Name"
        '
        'txtuploaddocname
        '
        Me.txtuploaddocname.Location = New System.Drawing.Point(350, 383)
        Me.txtuploaddocname.Name = "txtuploaddocname"
        Me.txtuploaddocname.Size = New System.Drawing.Size(160, 20)
        Me.txtuploaddocname.TabIndex = 72
        '
        'PictureBox2uploaddoc
        '
        Me.PictureBox2uploaddoc.Location = New System.Drawing.Point(350, 1538)
        Me.PictureBox2uploaddoc.Name = "PictureBox2uploaddoc"
        Me.PictureBox2uploaddoc.Size = New System.Drawing.Size(160, 120)
        Me.PictureBox2uploaddoc.TabIndex = 73
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Test Name"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(520, 383)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 74
        Me.Button2.Text = "Button2"
        Me.Button2.Visible = False
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DataGridView1regidnumber
        '
        Me.DataGridView1regidnumber.AllowUserToAddRows = False
        Me.DataGridView1regidnumber.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1regidnumber.Location = New System.Drawing.Point(520, 1538)
        Me.DataGridView1regidnumber.Name = "DataGridView1regidnumber"
        Me.DataGridView1regidnumber.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1regidnumber.TabIndex = 75
        '
        'DataGridView1opdregno
        '
        Me.DataGridView1opdregno.AllowUserToAddRows = False
        Me.DataGridView1opdregno.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1opdregno.Location = New System.Drawing.Point(10, 1728)
        Me.DataGridView1opdregno.Name = "DataGridView1opdregno"
        Me.DataGridView1opdregno.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1opdregno.TabIndex = 76
        '
        'BTNDELETE
        '
        Me.BTNDELETE.Location = New System.Drawing.Point(690, 383)
        Me.BTNDELETE.Name = "BTNDELETE"
        Me.BTNDELETE.Size = New System.Drawing.Size(160, 25)
        Me.BTNDELETE.TabIndex = 77
        Me.BTNDELETE.Text = "DELETE"
        Me.BTNDELETE.Visible = False
        Me.BTNDELETE.UseVisualStyleBackColor = True
        '
        'lbl21cmbtestname
        '
        Me.lbl21cmbtestname.AutoSize = True
        Me.lbl21cmbtestname.Location = New System.Drawing.Point(860, 369)
        Me.lbl21cmbtestname.Name = "lbl21cmbtestname"
        Me.lbl21cmbtestname.Text = "Test Name"
        Me.lbl21cmbtestname.Visible = False
        '
        'cmbtestname
        '
        Me.cmbtestname.FormattingEnabled = True
        Me.cmbtestname.Location = New System.Drawing.Point(860, 383)
        Me.cmbtestname.Name = "cmbtestname"
        Me.cmbtestname.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestname.TabIndex = 78
        Me.cmbtestname.Visible = False
        '
        'lbl21cmbtestcode
        '
        Me.lbl21cmbtestcode.AutoSize = True
        Me.lbl21cmbtestcode.Location = New System.Drawing.Point(10, 414)
        Me.lbl21cmbtestcode.Name = "lbl21cmbtestcode"
        Me.lbl21cmbtestcode.Text = "Test Code"
        Me.lbl21cmbtestcode.Visible = False
        '
        'cmbtestcode
        '
        Me.cmbtestcode.FormattingEnabled = True
        Me.cmbtestcode.Location = New System.Drawing.Point(10, 428)
        Me.cmbtestcode.Name = "cmbtestcode"
        Me.cmbtestcode.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestcode.TabIndex = 79
        Me.cmbtestcode.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(180, 428)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 80
        Me.Button1.Text = "Button1"
        Me.Button1.Visible = False
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(350, 428)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox2.TabIndex = 81
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.Visible = False
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(520, 1728)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox1.TabIndex = 82
        Me.GroupBox1.Text = "GroupBox1"
        Me.GroupBox1.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(10, 1918)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox3.TabIndex = 83
        Me.GroupBox3.Text = "GroupBox3"
        Me.GroupBox3.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(520, 428)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(160, 20)
        Me.LinkLabel1.TabIndex = 84
        Me.LinkLabel1.Text = ""
        '
        'lbl21MaskedTextimetime
        '
        Me.lbl21MaskedTextimetime.AutoSize = True
        Me.lbl21MaskedTextimetime.Location = New System.Drawing.Point(690, 414)
        Me.lbl21MaskedTextimetime.Name = "lbl21MaskedTextimetime"
        Me.lbl21MaskedTextimetime.Text = "Time"
        Me.lbl21MaskedTextimetime.Visible = False
        '
        'MaskedTextimetime
        '
        Me.MaskedTextimetime.Location = New System.Drawing.Point(690, 428)
        Me.MaskedTextimetime.Name = "MaskedTextimetime"
        Me.MaskedTextimetime.Size = New System.Drawing.Size(160, 20)
        Me.MaskedTextimetime.TabIndex = 85
        Me.MaskedTextimetime.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(350, 1918)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 120)
        Me.PictureBox1.TabIndex = 86
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(860, 428)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1.TabIndex = 87
        Me.TextBox1.Visible = False
        '
        'groupparyinfo1
        '
        Me.groupparyinfo1.Location = New System.Drawing.Point(520, 1918)
        Me.groupparyinfo1.Name = "groupparyinfo1"
        Me.groupparyinfo1.Size = New System.Drawing.Size(330, 90)
        Me.groupparyinfo1.TabIndex = 88
        Me.groupparyinfo1.Text = "groupparyinfo1"
        Me.groupparyinfo1.Visible = False
        '
        'opd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 850)
        Me.Controls.Add(Me.groupparyinfo1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MaskedTextimetime)
        Me.Controls.Add(Me.lbl21MaskedTextimetime)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cmbtestcode)
        Me.Controls.Add(Me.lbl21cmbtestcode)
        Me.Controls.Add(Me.cmbtestname)
        Me.Controls.Add(Me.lbl21cmbtestname)
        Me.Controls.Add(Me.BTNDELETE)
        Me.Controls.Add(Me.DataGridView1opdregno)
        Me.Controls.Add(Me.DataGridView1regidnumber)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PictureBox2uploaddoc)
        Me.Controls.Add(Me.txtuploaddocname)
        Me.Controls.Add(Me.lbl21txtuploaddocname)
        Me.Controls.Add(Me.chkpatientdocupload)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.txtlefteyeedit)
        Me.Controls.Add(Me.lbl21txtlefteyeedit)
        Me.Controls.Add(Me.txtrighteyeedit)
        Me.Controls.Add(Me.lbl21txtrighteyeedit)
        Me.Controls.Add(Me.txtyear)
        Me.Controls.Add(Me.lbl21txtyear)
        Me.Controls.Add(Me.txtpmrb)
        Me.Controls.Add(Me.lbl21txtpmrb)
        Me.Controls.Add(Me.txtspo2)
        Me.Controls.Add(Me.lbl21txtspo2)
        Me.Controls.Add(Me.txtregmaxbillno)
        Me.Controls.Add(Me.lbl21txtregmaxbillno)
        Me.Controls.Add(Me.txtpatientremarks)
        Me.Controls.Add(Me.lbl21txtpatientremarks)
        Me.Controls.Add(Me.RichTextBox2diagnosis)
        Me.Controls.Add(Me.DateTimePicker1opddate)
        Me.Controls.Add(Me.lbl21DateTimePicker1opddate)
        Me.Controls.Add(Me.txtsearchregno)
        Me.Controls.Add(Me.lbl21txtsearchregno)
        Me.Controls.Add(Me.cmbdiagnosisname)
        Me.Controls.Add(Me.lbl21cmbdiagnosisname)
        Me.Controls.Add(Me.chkcurrentmedi)
        Me.Controls.Add(Me.cmbmedicine)
        Me.Controls.Add(Me.lbl21cmbmedicine)
        Me.Controls.Add(Me.DataGridView1labtest)
        Me.Controls.Add(Me.txttestname)
        Me.Controls.Add(Me.lbl21txttestname)
        Me.Controls.Add(Me.RichTextBox2clinic)
        Me.Controls.Add(Me.RichTextBox1doctor)
        Me.Controls.Add(Me.txtroomno)
        Me.Controls.Add(Me.lbl21txtroomno)
        Me.Controls.Add(Me.DataGridView1diagnocis)
        Me.Controls.Add(Me.btndone)
        Me.Controls.Add(Me.BTNEDIT)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.txtpatientqueno)
        Me.Controls.Add(Me.lbl21txtpatientqueno)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.txtnameofrelation)
        Me.Controls.Add(Me.lbl21txtnameofrelation)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.txtheight)
        Me.Controls.Add(Me.lbl21txtheight)
        Me.Controls.Add(Me.txtweight)
        Me.Controls.Add(Me.lbl21txtweight)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.lbl21txtage)
        Me.Controls.Add(Me.cmbgender)
        Me.Controls.Add(Me.lbl21cmbgender)
        Me.Controls.Add(Me.datetimetxtdateofbirth)
        Me.Controls.Add(Me.lbl21datetimetxtdateofbirth)
        Me.Controls.Add(Me.txtcity)
        Me.Controls.Add(Me.lbl21txtcity)
        Me.Controls.Add(Me.txtstate)
        Me.Controls.Add(Me.lbl21txtstate)
        Me.Controls.Add(Me.txtmob1)
        Me.Controls.Add(Me.lbl21txtmob1)
        Me.Controls.Add(Me.txtpaidfee)
        Me.Controls.Add(Me.lbl21txtpaidfee)
        Me.Controls.Add(Me.txtmail)
        Me.Controls.Add(Me.lbl21txtmail)
        Me.Controls.Add(Me.cmbdoctorname)
        Me.Controls.Add(Me.lbl21cmbdoctorname)
        Me.Controls.Add(Me.cmboldregno)
        Me.Controls.Add(Me.lbl21cmboldregno)
        Me.Controls.Add(Me.Chkpic)
        Me.Controls.Add(Me.lblusermake)
        Me.Controls.Add(Me.picture1photo)
        Me.Controls.Add(Me.txtayshmanopdno)
        Me.Controls.Add(Me.lbl21txtayshmanopdno)
        Me.Controls.Add(Me.txtopdno)
        Me.Controls.Add(Me.lbl21txtopdno)
        Me.Controls.Add(Me.h12)
        Me.Controls.Add(Me.h11)
        Me.Controls.Add(Me.h10)
        Me.Controls.Add(Me.h9)
        Me.Controls.Add(Me.h8)
        Me.Controls.Add(Me.h7)
        Me.Controls.Add(Me.h6)
        Me.Controls.Add(Me.h5)
        Me.Controls.Add(Me.h4)
        Me.Controls.Add(Me.h3)
        Me.Controls.Add(Me.h2)
        Me.Controls.Add(Me.h1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.txtremarks1)
        Me.Controls.Add(Me.lbl21txtremarks1)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.lbl21txtregno)
        Me.Controls.Add(Me.txtbarcode)
        Me.Controls.Add(Me.lbl21txtbarcode)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.DataGridView1testname)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.grouptestname)
        Me.Controls.Add(Me.RichTextBox3examation)
        Me.Controls.Add(Me.cnbdose)
        Me.Controls.Add(Me.lbl21cnbdose)
        Me.Controls.Add(Me.cmbdays)
        Me.Controls.Add(Me.lbl21cmbdays)
        Me.Controls.Add(Me.cmbtime)
        Me.Controls.Add(Me.lbl21cmbtime)
        Me.Name = "opd"
        Me.Text = "opd"
        Me.grouptestname.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.groupparyinfo1.ResumeLayout(False)
        CType(Me.DataGridView1testname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture1photo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1diagnocis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1labtest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2uploaddoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1regidnumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1opdregno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21cmbtime As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbdays As System.Windows.Forms.Label
    Friend WithEvents lbl21cnbdose As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbarcode As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtremarks1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtopdno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtayshmanopdno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmboldregno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbdoctorname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmail As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpaidfee As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmob1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtstate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcity As System.Windows.Forms.Label
    Friend WithEvents lbl21datetimetxtdateofbirth As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgender As System.Windows.Forms.Label
    Friend WithEvents lbl21txtage As System.Windows.Forms.Label
    Friend WithEvents lbl21txtweight As System.Windows.Forms.Label
    Friend WithEvents lbl21txtheight As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnameofrelation As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpatientqueno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtroomno As System.Windows.Forms.Label
    Friend WithEvents lbl21txttestname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbmedicine As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbdiagnosisname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtsearchregno As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1opddate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpatientremarks As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregmaxbillno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtspo2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpmrb As System.Windows.Forms.Label
    Friend WithEvents lbl21txtyear As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrighteyeedit As System.Windows.Forms.Label
    Friend WithEvents lbl21txtlefteyeedit As System.Windows.Forms.Label
    Friend WithEvents lbl21txtuploaddocname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtestname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtestcode As System.Windows.Forms.Label
    Friend WithEvents lbl21MaskedTextimetime As System.Windows.Forms.Label

    Friend WithEvents txttestname As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1labtest As System.Windows.Forms.DataGridView
    Friend WithEvents cmbmedicine As System.Windows.Forms.ComboBox
    Friend WithEvents chkcurrentmedi As System.Windows.Forms.CheckBox
    Friend WithEvents cmbdiagnosisname As System.Windows.Forms.ComboBox
    Friend WithEvents txtsearchregno As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1opddate As System.Windows.Forms.DateTimePicker
    Friend WithEvents RichTextBox2diagnosis As System.Windows.Forms.RichTextBox
    Friend WithEvents txtpatientremarks As System.Windows.Forms.TextBox
    Friend WithEvents txtregmaxbillno As System.Windows.Forms.TextBox
    Friend WithEvents txtspo2 As System.Windows.Forms.TextBox
    Friend WithEvents txtpmrb As System.Windows.Forms.TextBox
    Friend WithEvents txtyear As System.Windows.Forms.TextBox
    Friend WithEvents txtrighteyeedit As System.Windows.Forms.TextBox
    Friend WithEvents txtlefteyeedit As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkpatientdocupload As System.Windows.Forms.CheckBox
    Friend WithEvents txtuploaddocname As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2uploaddoc As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1regidnumber As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1opdregno As System.Windows.Forms.DataGridView
    Friend WithEvents BTNDELETE As System.Windows.Forms.Button
    Friend WithEvents cmbtestname As System.Windows.Forms.ComboBox
    Friend WithEvents cmbtestcode As System.Windows.Forms.ComboBox
End Class
