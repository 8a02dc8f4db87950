<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class opdbillentry
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txttotaldues = New System.Windows.Forms.TextBox()
        Me.lbl21txttotaldues = New System.Windows.Forms.Label()
        Me.txtdisper = New System.Windows.Forms.TextBox()
        Me.lbl21txtdisper = New System.Windows.Forms.Label()
        Me.txtotherpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtotherpay = New System.Windows.Forms.Label()
        Me.txtcashpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtcashpay = New System.Windows.Forms.Label()
        Me.cmbentryno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbentryno = New System.Windows.Forms.Label()
        Me.datetimepickerregdate = New System.Windows.Forms.DateTimePicker()
        Me.lbl21datetimepickerregdate = New System.Windows.Forms.Label()
        Me.txtpayment = New System.Windows.Forms.TextBox()
        Me.lbl21txtpayment = New System.Windows.Forms.Label()
        Me.txtparentname = New System.Windows.Forms.TextBox()
        Me.lbl21txtparentname = New System.Windows.Forms.Label()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregno = New System.Windows.Forms.Label()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.lbl21txtage = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.DataGridView1ipd = New System.Windows.Forms.DataGridView()
        Me.cmbservicename = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbservicename = New System.Windows.Forms.Label()
        Me.txtdues = New System.Windows.Forms.TextBox()
        Me.lbl21txtdues = New System.Windows.Forms.Label()
        Me.txtpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtpay = New System.Windows.Forms.Label()
        Me.txtamounttotal = New System.Windows.Forms.TextBox()
        Me.lbl21txtamounttotal = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox1 = New System.Windows.Forms.Label()
        Me.txtremarks = New System.Windows.Forms.TextBox()
        Me.lbl21txtremarks = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.txtopdno = New System.Windows.Forms.TextBox()
        Me.lbl21txtopdno = New System.Windows.Forms.Label()
        Me.txtmobno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmobno = New System.Windows.Forms.Label()
        Me.txtdoctorconsult = New System.Windows.Forms.ComboBox()
        Me.lbl21txtdoctorconsult = New System.Windows.Forms.Label()
        Me.txtgender = New System.Windows.Forms.ComboBox()
        Me.lbl21txtgender = New System.Windows.Forms.Label()
        Me.lblsearch = New System.Windows.Forms.TextBox()
        Me.lbl21lblsearch = New System.Windows.Forms.Label()
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmanualregno = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtlastpayment = New System.Windows.Forms.TextBox()
        Me.lbl21txtlastpayment = New System.Windows.Forms.Label()
        Me.DateTimePicker1lastdt = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1lastdt = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox1 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.txtregbillnomax = New System.Windows.Forms.TextBox()
        Me.lbl21txtregbillnomax = New System.Windows.Forms.Label()
        Me.DateTimePicker1opddate = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1opddate = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.cmbrednoedit = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrednoedit = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.cmbregno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbregno = New System.Windows.Forms.Label()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DataGridView1ipd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl21txttotaldues
        '
        Me.lbl21txttotaldues.AutoSize = True
        Me.lbl21txttotaldues.Location = New System.Drawing.Point(10, 9)
        Me.lbl21txttotaldues.Name = "lbl21txttotaldues"
        Me.lbl21txttotaldues.Text = "Total Dues"
        '
        'txttotaldues
        '
        Me.txttotaldues.Location = New System.Drawing.Point(10, 23)
        Me.txttotaldues.Name = "txttotaldues"
        Me.txttotaldues.Size = New System.Drawing.Size(160, 20)
        Me.txttotaldues.TabIndex = 0
        '
        'lbl21txtdisper
        '
        Me.lbl21txtdisper.AutoSize = True
        Me.lbl21txtdisper.Location = New System.Drawing.Point(180, 9)
        Me.lbl21txtdisper.Name = "lbl21txtdisper"
        Me.lbl21txtdisper.Text = "Discount %"
        '
        'txtdisper
        '
        Me.txtdisper.Location = New System.Drawing.Point(180, 23)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.Size = New System.Drawing.Size(160, 20)
        Me.txtdisper.TabIndex = 1
        '
        'lbl21txtotherpay
        '
        Me.lbl21txtotherpay.AutoSize = True
        Me.lbl21txtotherpay.Location = New System.Drawing.Point(350, 9)
        Me.lbl21txtotherpay.Name = "lbl21txtotherpay"
        Me.lbl21txtotherpay.Text = "Other Pay"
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
        Me.lbl21txtcashpay.Text = "Cash Pay"
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(520, 23)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(160, 20)
        Me.txtcashpay.TabIndex = 3
        '
        'lbl21cmbentryno
        '
        Me.lbl21cmbentryno.AutoSize = True
        Me.lbl21cmbentryno.Location = New System.Drawing.Point(690, 9)
        Me.lbl21cmbentryno.Name = "lbl21cmbentryno"
        Me.lbl21cmbentryno.Text = "Entry No"
        '
        'cmbentryno
        '
        Me.cmbentryno.FormattingEnabled = True
        Me.cmbentryno.Location = New System.Drawing.Point(690, 23)
        Me.cmbentryno.Name = "cmbentryno"
        Me.cmbentryno.Size = New System.Drawing.Size(160, 21)
        Me.cmbentryno.TabIndex = 4
        '
        'lbl21datetimepickerregdate
        '
        Me.lbl21datetimepickerregdate.AutoSize = True
        Me.lbl21datetimepickerregdate.Location = New System.Drawing.Point(860, 9)
        Me.lbl21datetimepickerregdate.Name = "lbl21datetimepickerregdate"
        Me.lbl21datetimepickerregdate.Text = "Reg Date"
        '
        'datetimepickerregdate
        '
        Me.datetimepickerregdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimepickerregdate.Location = New System.Drawing.Point(860, 23)
        Me.datetimepickerregdate.Name = "datetimepickerregdate"
        Me.datetimepickerregdate.Size = New System.Drawing.Size(160, 20)
        Me.datetimepickerregdate.TabIndex = 5
        '
        'lbl21txtpayment
        '
        Me.lbl21txtpayment.AutoSize = True
        Me.lbl21txtpayment.Location = New System.Drawing.Point(10, 54)
        Me.lbl21txtpayment.Name = "lbl21txtpayment"
        Me.lbl21txtpayment.Text = "Payment"
        '
        'txtpayment
        '
        Me.txtpayment.Location = New System.Drawing.Point(10, 68)
        Me.txtpayment.Name = "txtpayment"
        Me.txtpayment.Size = New System.Drawing.Size(160, 20)
        Me.txtpayment.TabIndex = 6
        '
        'lbl21txtparentname
        '
        Me.lbl21txtparentname.AutoSize = True
        Me.lbl21txtparentname.Location = New System.Drawing.Point(180, 54)
        Me.lbl21txtparentname.Name = "lbl21txtparentname"
        Me.lbl21txtparentname.Text = "Parent Name"
        '
        'txtparentname
        '
        Me.txtparentname.Location = New System.Drawing.Point(180, 68)
        Me.txtparentname.Name = "txtparentname"
        Me.txtparentname.Size = New System.Drawing.Size(160, 20)
        Me.txtparentname.TabIndex = 7
        '
        'lbl21txtregno
        '
        Me.lbl21txtregno.AutoSize = True
        Me.lbl21txtregno.Location = New System.Drawing.Point(350, 54)
        Me.lbl21txtregno.Name = "lbl21txtregno"
        Me.lbl21txtregno.Text = "Reg No"
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(350, 68)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 8
        '
        'lbl21txtaddress
        '
        Me.lbl21txtaddress.AutoSize = True
        Me.lbl21txtaddress.Location = New System.Drawing.Point(520, 54)
        Me.lbl21txtaddress.Name = "lbl21txtaddress"
        Me.lbl21txtaddress.Text = "Address"
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(520, 68)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress.TabIndex = 9
        '
        'lbl21txtage
        '
        Me.lbl21txtage.AutoSize = True
        Me.lbl21txtage.Location = New System.Drawing.Point(690, 54)
        Me.lbl21txtage.Name = "lbl21txtage"
        Me.lbl21txtage.Text = "Age"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(690, 68)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 10
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(860, 54)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(860, 68)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 20)
        Me.txtname.TabIndex = 11
        '
        'DataGridView1ipd
        '
        Me.DataGridView1ipd.AllowUserToAddRows = False
        Me.DataGridView1ipd.ColumnCount = 12
        Me.DataGridView1ipd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ipd.Location = New System.Drawing.Point(10, 333)
        Me.DataGridView1ipd.Name = "DataGridView1ipd"
        Me.DataGridView1ipd.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1ipd.TabIndex = 12
        '
        'lbl21cmbservicename
        '
        Me.lbl21cmbservicename.AutoSize = True
        Me.lbl21cmbservicename.Location = New System.Drawing.Point(10, 99)
        Me.lbl21cmbservicename.Name = "lbl21cmbservicename"
        Me.lbl21cmbservicename.Text = "Service Name"
        '
        'cmbservicename
        '
        Me.cmbservicename.FormattingEnabled = True
        Me.cmbservicename.Location = New System.Drawing.Point(10, 113)
        Me.cmbservicename.Name = "cmbservicename"
        Me.cmbservicename.Size = New System.Drawing.Size(160, 21)
        Me.cmbservicename.TabIndex = 13
        '
        'lbl21txtdues
        '
        Me.lbl21txtdues.AutoSize = True
        Me.lbl21txtdues.Location = New System.Drawing.Point(180, 99)
        Me.lbl21txtdues.Name = "lbl21txtdues"
        Me.lbl21txtdues.Text = "Dues"
        '
        'txtdues
        '
        Me.txtdues.Location = New System.Drawing.Point(180, 113)
        Me.txtdues.Name = "txtdues"
        Me.txtdues.Size = New System.Drawing.Size(160, 20)
        Me.txtdues.TabIndex = 14
        '
        'lbl21txtpay
        '
        Me.lbl21txtpay.AutoSize = True
        Me.lbl21txtpay.Location = New System.Drawing.Point(350, 99)
        Me.lbl21txtpay.Name = "lbl21txtpay"
        Me.lbl21txtpay.Text = "Pay"
        '
        'txtpay
        '
        Me.txtpay.Location = New System.Drawing.Point(350, 113)
        Me.txtpay.Name = "txtpay"
        Me.txtpay.Size = New System.Drawing.Size(160, 20)
        Me.txtpay.TabIndex = 15
        '
        'lbl21txtamounttotal
        '
        Me.lbl21txtamounttotal.AutoSize = True
        Me.lbl21txtamounttotal.Location = New System.Drawing.Point(520, 99)
        Me.lbl21txtamounttotal.Name = "lbl21txtamounttotal"
        Me.lbl21txtamounttotal.Text = "Amount Total"
        '
        'txtamounttotal
        '
        Me.txtamounttotal.Location = New System.Drawing.Point(520, 113)
        Me.txtamounttotal.Name = "txtamounttotal"
        Me.txtamounttotal.Size = New System.Drawing.Size(160, 20)
        Me.txtamounttotal.TabIndex = 16
        '
        'lbl21TextBox1
        '
        Me.lbl21TextBox1.AutoSize = True
        Me.lbl21TextBox1.Location = New System.Drawing.Point(690, 99)
        Me.lbl21TextBox1.Name = "lbl21TextBox1"
        Me.lbl21TextBox1.Text = "Discount Amount"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(690, 113)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1.TabIndex = 17
        '
        'lbl21txtremarks
        '
        Me.lbl21txtremarks.AutoSize = True
        Me.lbl21txtremarks.Location = New System.Drawing.Point(860, 99)
        Me.lbl21txtremarks.Name = "lbl21txtremarks"
        Me.lbl21txtremarks.Text = "Remarks"
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(860, 113)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(160, 20)
        Me.txtremarks.TabIndex = 18
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(10, 158)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "Button2"
        Me.Button2.Visible = False
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(180, 158)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 20
        Me.Button3.Text = "Update"
        Me.Button3.Visible = False
        Me.Button3.UseVisualStyleBackColor = True
        '
        'lbl21txtopdno
        '
        Me.lbl21txtopdno.AutoSize = True
        Me.lbl21txtopdno.Location = New System.Drawing.Point(350, 144)
        Me.lbl21txtopdno.Name = "lbl21txtopdno"
        Me.lbl21txtopdno.Text = "Opd No"
        '
        'txtopdno
        '
        Me.txtopdno.Location = New System.Drawing.Point(350, 158)
        Me.txtopdno.Name = "txtopdno"
        Me.txtopdno.Size = New System.Drawing.Size(160, 20)
        Me.txtopdno.TabIndex = 21
        '
        'lbl21txtmobno
        '
        Me.lbl21txtmobno.AutoSize = True
        Me.lbl21txtmobno.Location = New System.Drawing.Point(520, 144)
        Me.lbl21txtmobno.Name = "lbl21txtmobno"
        Me.lbl21txtmobno.Text = "Mobile No"
        '
        'txtmobno
        '
        Me.txtmobno.Location = New System.Drawing.Point(520, 158)
        Me.txtmobno.Name = "txtmobno"
        Me.txtmobno.Size = New System.Drawing.Size(160, 20)
        Me.txtmobno.TabIndex = 22
        '
        'lbl21txtdoctorconsult
        '
        Me.lbl21txtdoctorconsult.AutoSize = True
        Me.lbl21txtdoctorconsult.Location = New System.Drawing.Point(690, 144)
        Me.lbl21txtdoctorconsult.Name = "lbl21txtdoctorconsult"
        Me.lbl21txtdoctorconsult.Text = "Doctor Consult"
        '
        'txtdoctorconsult
        '
        Me.txtdoctorconsult.FormattingEnabled = True
        Me.txtdoctorconsult.Location = New System.Drawing.Point(690, 158)
        Me.txtdoctorconsult.Name = "txtdoctorconsult"
        Me.txtdoctorconsult.Size = New System.Drawing.Size(160, 21)
        Me.txtdoctorconsult.TabIndex = 23
        '
        'lbl21txtgender
        '
        Me.lbl21txtgender.AutoSize = True
        Me.lbl21txtgender.Location = New System.Drawing.Point(860, 144)
        Me.lbl21txtgender.Name = "lbl21txtgender"
        Me.lbl21txtgender.Text = "Gender"
        '
        'txtgender
        '
        Me.txtgender.FormattingEnabled = True
        Me.txtgender.Location = New System.Drawing.Point(860, 158)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(160, 21)
        Me.txtgender.TabIndex = 24
        '
        'lbl21lblsearch
        '
        Me.lbl21lblsearch.AutoSize = True
        Me.lbl21lblsearch.Location = New System.Drawing.Point(10, 189)
        Me.lbl21lblsearch.Name = "lbl21lblsearch"
        Me.lbl21lblsearch.Text = "Reg Id"
        '
        'lblsearch
        '
        Me.lblsearch.Location = New System.Drawing.Point(10, 203)
        Me.lblsearch.Name = "lblsearch"
        Me.lblsearch.Size = New System.Drawing.Size(160, 20)
        Me.lblsearch.TabIndex = 25
        '
        'lbl21txtmanualregno
        '
        Me.lbl21txtmanualregno.AutoSize = True
        Me.lbl21txtmanualregno.Location = New System.Drawing.Point(180, 189)
        Me.lbl21txtmanualregno.Name = "lbl21txtmanualregno"
        Me.lbl21txtmanualregno.Text = "Manual Reg No"
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(180, 203)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregno.TabIndex = 26
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(520, 333)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox4.TabIndex = 27
        Me.GroupBox4.Text = "More Details"
        '
        'lbl21txtlastpayment
        '
        Me.lbl21txtlastpayment.AutoSize = True
        Me.lbl21txtlastpayment.Location = New System.Drawing.Point(350, 189)
        Me.lbl21txtlastpayment.Name = "lbl21txtlastpayment"
        Me.lbl21txtlastpayment.Text = "Last Payment"
        '
        'txtlastpayment
        '
        Me.txtlastpayment.Location = New System.Drawing.Point(350, 203)
        Me.txtlastpayment.Name = "txtlastpayment"
        Me.txtlastpayment.Size = New System.Drawing.Size(160, 20)
        Me.txtlastpayment.TabIndex = 28
        '
        'lbl21DateTimePicker1lastdt
        '
        Me.lbl21DateTimePicker1lastdt.AutoSize = True
        Me.lbl21DateTimePicker1lastdt.Location = New System.Drawing.Point(520, 189)
        Me.lbl21DateTimePicker1lastdt.Name = "lbl21DateTimePicker1lastdt"
        Me.lbl21DateTimePicker1lastdt.Text = "Last Dt"
        '
        'DateTimePicker1lastdt
        '
        Me.DateTimePicker1lastdt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1lastdt.Location = New System.Drawing.Point(520, 203)
        Me.DateTimePicker1lastdt.Name = "DateTimePicker1lastdt"
        Me.DateTimePicker1lastdt.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1lastdt.TabIndex = 29
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(690, 203)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox3.TabIndex = 30
        Me.CheckBox3.Text = "More Details"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(10, 523)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox5.TabIndex = 31
        Me.GroupBox5.Text = ""
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(350, 523)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 32
        '
        'lbl21ComboBox1
        '
        Me.lbl21ComboBox1.AutoSize = True
        Me.lbl21ComboBox1.Location = New System.Drawing.Point(860, 189)
        Me.lbl21ComboBox1.Name = "lbl21ComboBox1"
        Me.lbl21ComboBox1.Text = "Search By"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(860, 203)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 33
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(10, 248)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton1.TabIndex = 34
        Me.RadioButton1.Text = "Search"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'lbl21txtregbillnomax
        '
        Me.lbl21txtregbillnomax.AutoSize = True
        Me.lbl21txtregbillnomax.Location = New System.Drawing.Point(180, 234)
        Me.lbl21txtregbillnomax.Name = "lbl21txtregbillnomax"
        Me.lbl21txtregbillnomax.Text = "Reg Bill No Max"
        '
        'txtregbillnomax
        '
        Me.txtregbillnomax.Location = New System.Drawing.Point(180, 248)
        Me.txtregbillnomax.Name = "txtregbillnomax"
        Me.txtregbillnomax.Size = New System.Drawing.Size(160, 20)
        Me.txtregbillnomax.TabIndex = 35
        '
        'lbl21DateTimePicker1opddate
        '
        Me.lbl21DateTimePicker1opddate.AutoSize = True
        Me.lbl21DateTimePicker1opddate.Location = New System.Drawing.Point(350, 234)
        Me.lbl21DateTimePicker1opddate.Name = "lbl21DateTimePicker1opddate"
        Me.lbl21DateTimePicker1opddate.Text = "Opd Date"
        '
        'DateTimePicker1opddate
        '
        Me.DateTimePicker1opddate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1opddate.Location = New System.Drawing.Point(350, 248)
        Me.DateTimePicker1opddate.Name = "DateTimePicker1opddate"
        Me.DateTimePicker1opddate.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1opddate.TabIndex = 36
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(520, 248)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 37
        Me.Button6.Text = "OPD Bill Report"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'lbl21cmbrednoedit
        '
        Me.lbl21cmbrednoedit.AutoSize = True
        Me.lbl21cmbrednoedit.Location = New System.Drawing.Point(690, 234)
        Me.lbl21cmbrednoedit.Name = "lbl21cmbrednoedit"
        Me.lbl21cmbrednoedit.Text = "Reg No (Edit)"
        Me.lbl21cmbrednoedit.Visible = False
        '
        'cmbrednoedit
        '
        Me.cmbrednoedit.FormattingEnabled = True
        Me.cmbrednoedit.Location = New System.Drawing.Point(690, 248)
        Me.cmbrednoedit.Name = "cmbrednoedit"
        Me.cmbrednoedit.Size = New System.Drawing.Size(160, 21)
        Me.cmbrednoedit.TabIndex = 38
        Me.cmbrednoedit.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(860, 248)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 39
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Visible = False
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(10, 293)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 40
        Me.TextBox2.Visible = False
        '
        'lbl21cmbregno
        '
        Me.lbl21cmbregno.AutoSize = True
        Me.lbl21cmbregno.Location = New System.Drawing.Point(180, 279)
        Me.lbl21cmbregno.Name = "lbl21cmbregno"
        Me.lbl21cmbregno.Text = "Reg No"
        Me.lbl21cmbregno.Visible = False
        '
        'cmbregno
        '
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(180, 293)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbregno.TabIndex = 41
        Me.cmbregno.Visible = False
        '
        'opdbillentry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 713)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.lbl21cmbregno)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.cmbrednoedit)
        Me.Controls.Add(Me.lbl21cmbrednoedit)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.DateTimePicker1opddate)
        Me.Controls.Add(Me.lbl21DateTimePicker1opddate)
        Me.Controls.Add(Me.txtregbillnomax)
        Me.Controls.Add(Me.lbl21txtregbillnomax)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lbl21ComboBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.DateTimePicker1lastdt)
        Me.Controls.Add(Me.lbl21DateTimePicker1lastdt)
        Me.Controls.Add(Me.txtlastpayment)
        Me.Controls.Add(Me.lbl21txtlastpayment)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.txtmanualregno)
        Me.Controls.Add(Me.lbl21txtmanualregno)
        Me.Controls.Add(Me.lblsearch)
        Me.Controls.Add(Me.lbl21lblsearch)
        Me.Controls.Add(Me.txtgender)
        Me.Controls.Add(Me.lbl21txtgender)
        Me.Controls.Add(Me.txtdoctorconsult)
        Me.Controls.Add(Me.lbl21txtdoctorconsult)
        Me.Controls.Add(Me.txtmobno)
        Me.Controls.Add(Me.lbl21txtmobno)
        Me.Controls.Add(Me.txtopdno)
        Me.Controls.Add(Me.lbl21txtopdno)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.lbl21txtremarks)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lbl21TextBox1)
        Me.Controls.Add(Me.txtamounttotal)
        Me.Controls.Add(Me.lbl21txtamounttotal)
        Me.Controls.Add(Me.txtpay)
        Me.Controls.Add(Me.lbl21txtpay)
        Me.Controls.Add(Me.txtdues)
        Me.Controls.Add(Me.lbl21txtdues)
        Me.Controls.Add(Me.cmbservicename)
        Me.Controls.Add(Me.lbl21cmbservicename)
        Me.Controls.Add(Me.DataGridView1ipd)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.lbl21txtage)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.lbl21txtaddress)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.lbl21txtregno)
        Me.Controls.Add(Me.txtparentname)
        Me.Controls.Add(Me.lbl21txtparentname)
        Me.Controls.Add(Me.txtpayment)
        Me.Controls.Add(Me.lbl21txtpayment)
        Me.Controls.Add(Me.datetimepickerregdate)
        Me.Controls.Add(Me.lbl21datetimepickerregdate)
        Me.Controls.Add(Me.cmbentryno)
        Me.Controls.Add(Me.lbl21cmbentryno)
        Me.Controls.Add(Me.txtcashpay)
        Me.Controls.Add(Me.lbl21txtcashpay)
        Me.Controls.Add(Me.txtotherpay)
        Me.Controls.Add(Me.lbl21txtotherpay)
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.lbl21txtdisper)
        Me.Controls.Add(Me.txttotaldues)
        Me.Controls.Add(Me.lbl21txttotaldues)
        Me.Name = "opdbillentry"
        Me.Text = "opdbillentry"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.DataGridView1ipd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21ComboBox1 As System.Windows.Forms.Label
    Friend WithEvents lbl21TextBox1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotaldues As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdisper As System.Windows.Forms.Label
    Friend WithEvents lbl21txtotherpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcashpay As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbentryno As System.Windows.Forms.Label
    Friend WithEvents lbl21datetimepickerregdate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpayment As System.Windows.Forms.Label
    Friend WithEvents lbl21txtparentname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress As System.Windows.Forms.Label
    Friend WithEvents lbl21txtage As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbservicename As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdues As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamounttotal As System.Windows.Forms.Label
    Friend WithEvents lbl21txtremarks As System.Windows.Forms.Label
    Friend WithEvents lbl21txtopdno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmobno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdoctorconsult As System.Windows.Forms.Label
    Friend WithEvents lbl21txtgender As System.Windows.Forms.Label
    Friend WithEvents lbl21lblsearch As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmanualregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtlastpayment As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1lastdt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregbillnomax As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1opddate As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrednoedit As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbregno As System.Windows.Forms.Label

    Friend WithEvents DateTimePicker1opddate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents cmbrednoedit As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents cmbregno As System.Windows.Forms.ComboBox
End Class
