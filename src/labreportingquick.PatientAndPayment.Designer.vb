<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class labreportingquick
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrefby = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.lbl21txtage = New System.Windows.Forms.Label()
        Me.txtnameoftest = New System.Windows.Forms.TextBox()
        Me.lbl21txtnameoftest = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1 = New System.Windows.Forms.Label()
        Me.datetimepicker1estbooking = New System.Windows.Forms.DateTimePicker()
        Me.lbl21datetimepicker1estbooking = New System.Windows.Forms.Label()
        Me.DataGridView1group = New System.Windows.Forms.DataGridView()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgender = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbsampleentryno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbsampleentryno = New System.Windows.Forms.Label()
        Me.chkautocalculation = New System.Windows.Forms.CheckBox()
        Me.txtmobileno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmobileno = New System.Windows.Forms.Label()
        Me.cmbyear = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbyear = New System.Windows.Forms.Label()
        Me.lblmaxascno = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.DataGridView1username = New System.Windows.Forms.DataGridView()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.txtpaidamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtpaidamt = New System.Windows.Forms.Label()
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.lbl21txtamount = New System.Windows.Forms.Label()
        Me.txtdue = New System.Windows.Forms.TextBox()
        Me.lbl21txtdue = New System.Windows.Forms.Label()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetamt = New System.Windows.Forms.Label()
        Me.txtdisamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtdisamt = New System.Windows.Forms.Label()
        Me.txtdisper = New System.Windows.Forms.TextBox()
        Me.lbl21txtdisper = New System.Windows.Forms.Label()
        Me.cmbotherpaytype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbotherpaytype = New System.Windows.Forms.Label()
        Me.txtotherpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtotherpay = New System.Windows.Forms.Label()
        Me.txtcashpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtcashpay = New System.Windows.Forms.Label()
        Me.txtregmaxbillno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregmaxbillno = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.cmbtitle = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtitle = New System.Windows.Forms.Label()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.cmbcollectioncenter = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbcollectioncenter = New System.Windows.Forms.Label()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.txtpatientname = New System.Windows.Forms.TextBox()
        Me.lbl21txtpatientname = New System.Windows.Forms.Label()
        Me.cmbregno = New System.Windows.Forms.Label()
        Me.DataGridView1testbooking = New System.Windows.Forms.DataGridView()
        Me.DataGridView1selecttest = New System.Windows.Forms.DataGridView()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.cmbformatname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbformatname = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.chkremarksprintauto = New System.Windows.Forms.CheckBox()
        Me.chkadvanceprinton = New System.Windows.Forms.CheckBox()
        Me.DataGridView2selectedtest = New System.Windows.Forms.DataGridView()
        Me.txttestname = New System.Windows.Forms.Label()
        Me.chkselectprint = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.cmbtestregnumber = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtestregnumber = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.DataGridView1result = New System.Windows.Forms.DataGridView()
        Me.txtgroupname = New System.Windows.Forms.TextBox()
        Me.lbl21txtgroupname = New System.Windows.Forms.Label()
        Me.Column1 = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.txtcollectiondate = New System.Windows.Forms.DateTimePicker()
        Me.lbl21txtcollectiondate = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.cmbsamplebillno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbsamplebillno = New System.Windows.Forms.Label()
        Me.chkupdate = New System.Windows.Forms.CheckBox()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DataGridView1group, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1username, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1testbooking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1selecttest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2selectedtest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1result, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl21cmbrefby
        '
        Me.lbl21cmbrefby.AutoSize = True
        Me.lbl21cmbrefby.Location = New System.Drawing.Point(10, 9)
        Me.lbl21cmbrefby.Name = "lbl21cmbrefby"
        Me.lbl21cmbrefby.Text = "Ref. By"
        '
        'cmbrefby
        '
        Me.cmbrefby.FormattingEnabled = True
        Me.cmbrefby.Location = New System.Drawing.Point(10, 23)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(160, 21)
        Me.cmbrefby.TabIndex = 0
        '
        'lbl21txtage
        '
        Me.lbl21txtage.AutoSize = True
        Me.lbl21txtage.Location = New System.Drawing.Point(180, 9)
        Me.lbl21txtage.Name = "lbl21txtage"
        Me.lbl21txtage.Text = "Age"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(180, 23)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 1
        '
        'lbl21txtnameoftest
        '
        Me.lbl21txtnameoftest.AutoSize = True
        Me.lbl21txtnameoftest.Location = New System.Drawing.Point(350, 9)
        Me.lbl21txtnameoftest.Name = "lbl21txtnameoftest"
        Me.lbl21txtnameoftest.Text = "Nameof Test"
        '
        'txtnameoftest
        '
        Me.txtnameoftest.Location = New System.Drawing.Point(350, 23)
        Me.txtnameoftest.Name = "txtnameoftest"
        Me.txtnameoftest.Size = New System.Drawing.Size(160, 20)
        Me.txtnameoftest.TabIndex = 2
        '
        'lbl21DateTimePicker1
        '
        Me.lbl21DateTimePicker1.AutoSize = True
        Me.lbl21DateTimePicker1.Location = New System.Drawing.Point(520, 9)
        Me.lbl21DateTimePicker1.Name = "lbl21DateTimePicker1"
        Me.lbl21DateTimePicker1.Text = "Report Date"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(520, 23)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1.TabIndex = 3
        '
        'lbl21datetimepicker1estbooking
        '
        Me.lbl21datetimepicker1estbooking.AutoSize = True
        Me.lbl21datetimepicker1estbooking.Location = New System.Drawing.Point(690, 9)
        Me.lbl21datetimepicker1estbooking.Name = "lbl21datetimepicker1estbooking"
        Me.lbl21datetimepicker1estbooking.Text = "Reg Date"
        '
        'datetimepicker1estbooking
        '
        Me.datetimepicker1estbooking.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimepicker1estbooking.Location = New System.Drawing.Point(690, 23)
        Me.datetimepicker1estbooking.Name = "datetimepicker1estbooking"
        Me.datetimepicker1estbooking.Size = New System.Drawing.Size(160, 20)
        Me.datetimepicker1estbooking.TabIndex = 4
        '
        'DataGridView1group
        '
        Me.DataGridView1group.AllowUserToAddRows = False
        Me.DataGridView1group.ColumnCount = 1
        Me.DataGridView1group.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1group.Location = New System.Drawing.Point(10, 423)
        Me.DataGridView1group.Name = "DataGridView1group"
        Me.DataGridView1group.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1group.TabIndex = 5
        '
        'lbl21cmbgender
        '
        Me.lbl21cmbgender.AutoSize = True
        Me.lbl21cmbgender.Location = New System.Drawing.Point(860, 9)
        Me.lbl21cmbgender.Name = "lbl21cmbgender"
        Me.lbl21cmbgender.Text = "Gender"
        '
        'cmbgender
        '
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Location = New System.Drawing.Point(860, 23)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(160, 21)
        Me.cmbgender.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 20)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = ""
        '
        'lbl21cmbsampleentryno
        '
        Me.lbl21cmbsampleentryno.AutoSize = True
        Me.lbl21cmbsampleentryno.Location = New System.Drawing.Point(180, 54)
        Me.lbl21cmbsampleentryno.Name = "lbl21cmbsampleentryno"
        Me.lbl21cmbsampleentryno.Text = "Id No"
        '
        'cmbsampleentryno
        '
        Me.cmbsampleentryno.FormattingEnabled = True
        Me.cmbsampleentryno.Location = New System.Drawing.Point(180, 68)
        Me.cmbsampleentryno.Name = "cmbsampleentryno"
        Me.cmbsampleentryno.Size = New System.Drawing.Size(160, 21)
        Me.cmbsampleentryno.TabIndex = 8
        '
        'chkautocalculation
        '
        Me.chkautocalculation.Location = New System.Drawing.Point(350, 68)
        Me.chkautocalculation.Name = "chkautocalculation"
        Me.chkautocalculation.Size = New System.Drawing.Size(160, 20)
        Me.chkautocalculation.TabIndex = 9
        Me.chkautocalculation.Text = "Auto Calculation"
        Me.chkautocalculation.UseVisualStyleBackColor = True
        '
        'lbl21txtmobileno
        '
        Me.lbl21txtmobileno.AutoSize = True
        Me.lbl21txtmobileno.Location = New System.Drawing.Point(520, 54)
        Me.lbl21txtmobileno.Name = "lbl21txtmobileno"
        Me.lbl21txtmobileno.Text = "Mobile 1"
        '
        'txtmobileno
        '
        Me.txtmobileno.Location = New System.Drawing.Point(520, 68)
        Me.txtmobileno.Name = "txtmobileno"
        Me.txtmobileno.Size = New System.Drawing.Size(160, 20)
        Me.txtmobileno.TabIndex = 10
        '
        'lbl21cmbyear
        '
        Me.lbl21cmbyear.AutoSize = True
        Me.lbl21cmbyear.Location = New System.Drawing.Point(690, 54)
        Me.lbl21cmbyear.Name = "lbl21cmbyear"
        Me.lbl21cmbyear.Text = "Sex"
        '
        'cmbyear
        '
        Me.cmbyear.FormattingEnabled = True
        Me.cmbyear.Location = New System.Drawing.Point(690, 68)
        Me.cmbyear.Name = "cmbyear"
        Me.cmbyear.Size = New System.Drawing.Size(160, 21)
        Me.cmbyear.TabIndex = 11
        '
        'lblmaxascno
        '
        Me.lblmaxascno.Location = New System.Drawing.Point(860, 68)
        Me.lblmaxascno.Name = "lblmaxascno"
        Me.lblmaxascno.Size = New System.Drawing.Size(160, 20)
        Me.lblmaxascno.TabIndex = 12
        Me.lblmaxascno.Text = ""
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(10, 113)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(160, 20)
        Me.TextBox5.TabIndex = 13
        '
        'DataGridView1username
        '
        Me.DataGridView1username.AllowUserToAddRows = False
        Me.DataGridView1username.ColumnCount = 12
        Me.DataGridView1username.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1username.Location = New System.Drawing.Point(520, 423)
        Me.DataGridView1username.Name = "DataGridView1username"
        Me.DataGridView1username.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1username.TabIndex = 14
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(180, 113)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 25)
        Me.Button8.TabIndex = 15
        Me.Button8.Text = ""
        Me.Button8.Visible = False
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(350, 113)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 16
        Me.Button7.Text = "Sample Setup"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(520, 113)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "Save and Next"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(10, 613)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox6.TabIndex = 18
        Me.GroupBox6.Text = ""
        '
        'lbl21txtpaidamt
        '
        Me.lbl21txtpaidamt.AutoSize = True
        Me.lbl21txtpaidamt.Location = New System.Drawing.Point(690, 99)
        Me.lbl21txtpaidamt.Name = "lbl21txtpaidamt"
        Me.lbl21txtpaidamt.Text = "Paid Amount"
        '
        'txtpaidamt
        '
        Me.txtpaidamt.Location = New System.Drawing.Point(690, 113)
        Me.txtpaidamt.Name = "txtpaidamt"
        Me.txtpaidamt.Size = New System.Drawing.Size(160, 20)
        Me.txtpaidamt.TabIndex = 19
        '
        'lbl21txtamount
        '
        Me.lbl21txtamount.AutoSize = True
        Me.lbl21txtamount.Location = New System.Drawing.Point(860, 99)
        Me.lbl21txtamount.Name = "lbl21txtamount"
        Me.lbl21txtamount.Text = "Amount"
        '
        'txtamount
        '
        Me.txtamount.Location = New System.Drawing.Point(860, 113)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.Size = New System.Drawing.Size(160, 20)
        Me.txtamount.TabIndex = 20
        '
        'lbl21txtdue
        '
        Me.lbl21txtdue.AutoSize = True
        Me.lbl21txtdue.Location = New System.Drawing.Point(10, 144)
        Me.lbl21txtdue.Name = "lbl21txtdue"
        Me.lbl21txtdue.Text = "Due"
        '
        'txtdue
        '
        Me.txtdue.Location = New System.Drawing.Point(10, 158)
        Me.txtdue.Name = "txtdue"
        Me.txtdue.Size = New System.Drawing.Size(160, 20)
        Me.txtdue.TabIndex = 21
        '
        'lbl21txtnetamt
        '
        Me.lbl21txtnetamt.AutoSize = True
        Me.lbl21txtnetamt.Location = New System.Drawing.Point(180, 144)
        Me.lbl21txtnetamt.Name = "lbl21txtnetamt"
        Me.lbl21txtnetamt.Text = "Net Amount"
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(180, 158)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(160, 20)
        Me.txtnetamt.TabIndex = 22
        '
        'lbl21txtdisamt
        '
        Me.lbl21txtdisamt.AutoSize = True
        Me.lbl21txtdisamt.Location = New System.Drawing.Point(350, 144)
        Me.lbl21txtdisamt.Name = "lbl21txtdisamt"
        Me.lbl21txtdisamt.Text = "Discount Amount"
        '
        'txtdisamt
        '
        Me.txtdisamt.Location = New System.Drawing.Point(350, 158)
        Me.txtdisamt.Name = "txtdisamt"
        Me.txtdisamt.Size = New System.Drawing.Size(160, 20)
        Me.txtdisamt.TabIndex = 23
        '
        'lbl21txtdisper
        '
        Me.lbl21txtdisper.AutoSize = True
        Me.lbl21txtdisper.Location = New System.Drawing.Point(520, 144)
        Me.lbl21txtdisper.Name = "lbl21txtdisper"
        Me.lbl21txtdisper.Text = "Discount %"
        '
        'txtdisper
        '
        Me.txtdisper.Location = New System.Drawing.Point(520, 158)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.Size = New System.Drawing.Size(160, 20)
        Me.txtdisper.TabIndex = 24
        '
        'lbl21cmbotherpaytype
        '
        Me.lbl21cmbotherpaytype.AutoSize = True
        Me.lbl21cmbotherpaytype.Location = New System.Drawing.Point(690, 144)
        Me.lbl21cmbotherpaytype.Name = "lbl21cmbotherpaytype"
        Me.lbl21cmbotherpaytype.Text = "Other Pay Type"
        '
        'cmbotherpaytype
        '
        Me.cmbotherpaytype.FormattingEnabled = True
        Me.cmbotherpaytype.Location = New System.Drawing.Point(690, 158)
        Me.cmbotherpaytype.Name = "cmbotherpaytype"
        Me.cmbotherpaytype.Size = New System.Drawing.Size(160, 21)
        Me.cmbotherpaytype.TabIndex = 25
        '
        'lbl21txtotherpay
        '
        Me.lbl21txtotherpay.AutoSize = True
        Me.lbl21txtotherpay.Location = New System.Drawing.Point(860, 144)
        Me.lbl21txtotherpay.Name = "lbl21txtotherpay"
        Me.lbl21txtotherpay.Text = "Other Pay"
        '
        'txtotherpay
        '
        Me.txtotherpay.Location = New System.Drawing.Point(860, 158)
        Me.txtotherpay.Name = "txtotherpay"
        Me.txtotherpay.Size = New System.Drawing.Size(160, 20)
        Me.txtotherpay.TabIndex = 26
        '
        'lbl21txtcashpay
        '
        Me.lbl21txtcashpay.AutoSize = True
        Me.lbl21txtcashpay.Location = New System.Drawing.Point(10, 189)
        Me.lbl21txtcashpay.Name = "lbl21txtcashpay"
        Me.lbl21txtcashpay.Text = "Cash Pay"
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(10, 203)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(160, 20)
        Me.txtcashpay.TabIndex = 27
        '
        'lbl21txtregmaxbillno
        '
        Me.lbl21txtregmaxbillno.AutoSize = True
        Me.lbl21txtregmaxbillno.Location = New System.Drawing.Point(180, 189)
        Me.lbl21txtregmaxbillno.Name = "lbl21txtregmaxbillno"
        Me.lbl21txtregmaxbillno.Text = "Test Code"
        '
        'txtregmaxbillno
        '
        Me.txtregmaxbillno.Location = New System.Drawing.Point(180, 203)
        Me.txtregmaxbillno.Name = "txtregmaxbillno"
        Me.txtregmaxbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtregmaxbillno.TabIndex = 28
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(350, 189)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address1"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(350, 203)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress1.TabIndex = 29
        '
        'lbl21cmbtitle
        '
        Me.lbl21cmbtitle.AutoSize = True
        Me.lbl21cmbtitle.Location = New System.Drawing.Point(520, 189)
        Me.lbl21cmbtitle.Name = "lbl21cmbtitle"
        Me.lbl21cmbtitle.Text = "Nic"
        '
        'cmbtitle
        '
        Me.cmbtitle.FormattingEnabled = True
        Me.cmbtitle.Location = New System.Drawing.Point(520, 203)
        Me.cmbtitle.Name = "cmbtitle"
        Me.cmbtitle.Size = New System.Drawing.Size(160, 21)
        Me.cmbtitle.TabIndex = 30
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(690, 203)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox6.TabIndex = 31
        Me.CheckBox6.Text = "By Sample Entry No"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'lbl21cmbcollectioncenter
        '
        Me.lbl21cmbcollectioncenter.AutoSize = True
        Me.lbl21cmbcollectioncenter.Location = New System.Drawing.Point(860, 189)
        Me.lbl21cmbcollectioncenter.Name = "lbl21cmbcollectioncenter"
        Me.lbl21cmbcollectioncenter.Text = "Entry Time"
        '
        'cmbcollectioncenter
        '
        Me.cmbcollectioncenter.FormattingEnabled = True
        Me.cmbcollectioncenter.Location = New System.Drawing.Point(860, 203)
        Me.cmbcollectioncenter.Name = "cmbcollectioncenter"
        Me.cmbcollectioncenter.Size = New System.Drawing.Size(160, 21)
        Me.cmbcollectioncenter.TabIndex = 32
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(10, 248)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox5.TabIndex = 33
        Me.CheckBox5.Text = "Print"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'lbl21txtpatientname
        '
        Me.lbl21txtpatientname.AutoSize = True
        Me.lbl21txtpatientname.Location = New System.Drawing.Point(180, 234)
        Me.lbl21txtpatientname.Name = "lbl21txtpatientname"
        Me.lbl21txtpatientname.Text = "Name Patient"
        '
        'txtpatientname
        '
        Me.txtpatientname.Location = New System.Drawing.Point(180, 248)
        Me.txtpatientname.Name = "txtpatientname"
        Me.txtpatientname.Size = New System.Drawing.Size(160, 20)
        Me.txtpatientname.TabIndex = 34
        '
        'cmbregno
        '
        Me.cmbregno.Location = New System.Drawing.Point(350, 248)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 20)
        Me.cmbregno.TabIndex = 35
        Me.cmbregno.Text = ""
        '
        'DataGridView1testbooking
        '
        Me.DataGridView1testbooking.AllowUserToAddRows = False
        Me.DataGridView1testbooking.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1testbooking.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column3, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.Column2, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29})
        Me.DataGridView1testbooking.Location = New System.Drawing.Point(350, 613)
        Me.DataGridView1testbooking.Name = "DataGridView1testbooking"
        Me.DataGridView1testbooking.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1testbooking.TabIndex = 36
        '
        'DataGridView1selecttest
        '
        Me.DataGridView1selecttest.AllowUserToAddRows = False
        Me.DataGridView1selecttest.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1selecttest.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.Column15})
        Me.DataGridView1selecttest.Location = New System.Drawing.Point(10, 803)
        Me.DataGridView1selecttest.Name = "DataGridView1selecttest"
        Me.DataGridView1selecttest.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1selecttest.TabIndex = 37
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(520, 248)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 38
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(690, 248)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 39
        Me.Button4.Text = ""
        Me.Button4.Visible = False
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(860, 248)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 40
        Me.Button6.Text = "Print"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'lbl21cmbformatname
        '
        Me.lbl21cmbformatname.AutoSize = True
        Me.lbl21cmbformatname.Location = New System.Drawing.Point(10, 279)
        Me.lbl21cmbformatname.Name = "lbl21cmbformatname"
        Me.lbl21cmbformatname.Text = "Format Name"
        '
        'cmbformatname
        '
        Me.cmbformatname.FormattingEnabled = True
        Me.cmbformatname.Location = New System.Drawing.Point(10, 293)
        Me.cmbformatname.Name = "cmbformatname"
        Me.cmbformatname.Size = New System.Drawing.Size(160, 21)
        Me.cmbformatname.TabIndex = 41
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(180, 293)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 42
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(350, 293)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 43
        Me.Button5.Text = "Print"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'chkremarksprintauto
        '
        Me.chkremarksprintauto.Location = New System.Drawing.Point(520, 293)
        Me.chkremarksprintauto.Name = "chkremarksprintauto"
        Me.chkremarksprintauto.Size = New System.Drawing.Size(160, 20)
        Me.chkremarksprintauto.TabIndex = 44
        Me.chkremarksprintauto.Text = "Print Remarks Auto"
        Me.chkremarksprintauto.UseVisualStyleBackColor = True
        '
        'chkadvanceprinton
        '
        Me.chkadvanceprinton.Location = New System.Drawing.Point(690, 293)
        Me.chkadvanceprinton.Name = "chkadvanceprinton"
        Me.chkadvanceprinton.Size = New System.Drawing.Size(160, 20)
        Me.chkadvanceprinton.TabIndex = 45
        Me.chkadvanceprinton.Text = "Advance Print"
        Me.chkadvanceprinton.UseVisualStyleBackColor = True
        '
        'DataGridView2selectedtest
        '
        Me.DataGridView2selectedtest.AllowUserToAddRows = False
        Me.DataGridView2selectedtest.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2selectedtest.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewCheckBoxColumn1})
        Me.DataGridView2selectedtest.Location = New System.Drawing.Point(520, 803)
        Me.DataGridView2selectedtest.Name = "DataGridView2selectedtest"
        Me.DataGridView2selectedtest.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView2selectedtest.TabIndex = 46
        '
        'txttestname
        '
        Me.txttestname.Location = New System.Drawing.Point(860, 293)
        Me.txttestname.Name = "txttestname"
        Me.txttestname.Size = New System.Drawing.Size(160, 20)
        Me.txttestname.TabIndex = 47
        Me.txttestname.Text = ""
        '
        'chkselectprint
        '
        Me.chkselectprint.Location = New System.Drawing.Point(10, 338)
        Me.chkselectprint.Name = "chkselectprint"
        Me.chkselectprint.Size = New System.Drawing.Size(160, 20)
        Me.chkselectprint.TabIndex = 48
        Me.chkselectprint.Text = "Select Print"
        Me.chkselectprint.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(180, 338)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox3.TabIndex = 49
        Me.CheckBox3.Text = "2nd Copy"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'lbl21cmbtestregnumber
        '
        Me.lbl21cmbtestregnumber.AutoSize = True
        Me.lbl21cmbtestregnumber.Location = New System.Drawing.Point(350, 324)
        Me.lbl21cmbtestregnumber.Name = "lbl21cmbtestregnumber"
        Me.lbl21cmbtestregnumber.Text = "Test Reg Number"
        '
        'cmbtestregnumber
        '
        Me.cmbtestregnumber.FormattingEnabled = True
        Me.cmbtestregnumber.Location = New System.Drawing.Point(350, 338)
        Me.cmbtestregnumber.Name = "cmbtestregnumber"
        Me.cmbtestregnumber.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestregnumber.TabIndex = 50
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(520, 338)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 51
        Me.CheckBox1.Text = "Edit Saved Report"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'DataGridView1result
        '
        Me.DataGridView1result.AllowUserToAddRows = False
        Me.DataGridView1result.ColumnCount = 19
        Me.DataGridView1result.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1result.Location = New System.Drawing.Point(10, 993)
        Me.DataGridView1result.Name = "DataGridView1result"
        Me.DataGridView1result.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1result.TabIndex = 52
        '
        'lbl21txtgroupname
        '
        Me.lbl21txtgroupname.AutoSize = True
        Me.lbl21txtgroupname.Location = New System.Drawing.Point(690, 324)
        Me.lbl21txtgroupname.Name = "lbl21txtgroupname"
        Me.lbl21txtgroupname.Text = "Group Name"
        '
        'txtgroupname
        '
        Me.txtgroupname.Location = New System.Drawing.Point(690, 338)
        Me.txtgroupname.Name = "txtgroupname"
        Me.txtgroupname.Size = New System.Drawing.Size(160, 20)
        Me.txtgroupname.TabIndex = 53
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.HeaderText = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.HeaderText = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'Column15
        '
        Me.Column15.HeaderText = "Column15"
        Me.Column15.Name = "Column15"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.HeaderText = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.HeaderText = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.HeaderText = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.HeaderText = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.HeaderText = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.HeaderText = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.HeaderText = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'lbl21txtcollectiondate
        '
        Me.lbl21txtcollectiondate.AutoSize = True
        Me.lbl21txtcollectiondate.Location = New System.Drawing.Point(860, 324)
        Me.lbl21txtcollectiondate.Name = "lbl21txtcollectiondate"
        Me.lbl21txtcollectiondate.Text = "Collection Date"
        Me.lbl21txtcollectiondate.Visible = False
        '
        'txtcollectiondate
        '
        Me.txtcollectiondate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtcollectiondate.Location = New System.Drawing.Point(860, 338)
        Me.txtcollectiondate.Name = "txtcollectiondate"
        Me.txtcollectiondate.Size = New System.Drawing.Size(160, 20)
        Me.txtcollectiondate.TabIndex = 54
        Me.txtcollectiondate.Visible = False
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(520, 993)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView2.TabIndex = 55
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 1183)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 56
        '
        'lbl21cmbsamplebillno
        '
        Me.lbl21cmbsamplebillno.AutoSize = True
        Me.lbl21cmbsamplebillno.Location = New System.Drawing.Point(10, 369)
        Me.lbl21cmbsamplebillno.Name = "lbl21cmbsamplebillno"
        Me.lbl21cmbsamplebillno.Text = "Sample Bill No"
        Me.lbl21cmbsamplebillno.Visible = False
        '
        'cmbsamplebillno
        '
        Me.cmbsamplebillno.FormattingEnabled = True
        Me.cmbsamplebillno.Location = New System.Drawing.Point(10, 383)
        Me.cmbsamplebillno.Name = "cmbsamplebillno"
        Me.cmbsamplebillno.Size = New System.Drawing.Size(160, 21)
        Me.cmbsamplebillno.TabIndex = 57
        Me.cmbsamplebillno.Visible = False
        '
        'chkupdate
        '
        Me.chkupdate.Location = New System.Drawing.Point(180, 383)
        Me.chkupdate.Name = "chkupdate"
        Me.chkupdate.Size = New System.Drawing.Size(160, 20)
        Me.chkupdate.TabIndex = 58
        Me.chkupdate.Text = "Update"
        Me.chkupdate.Visible = False
        Me.chkupdate.UseVisualStyleBackColor = True
        '
        'labreportingquick
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 835)
        Me.Controls.Add(Me.chkupdate)
        Me.Controls.Add(Me.cmbsamplebillno)
        Me.Controls.Add(Me.lbl21cmbsamplebillno)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.txtcollectiondate)
        Me.Controls.Add(Me.lbl21txtcollectiondate)
        Me.Controls.Add(Me.txtgroupname)
        Me.Controls.Add(Me.lbl21txtgroupname)
        Me.Controls.Add(Me.DataGridView1result)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.cmbtestregnumber)
        Me.Controls.Add(Me.lbl21cmbtestregnumber)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.chkselectprint)
        Me.Controls.Add(Me.txttestname)
        Me.Controls.Add(Me.DataGridView2selectedtest)
        Me.Controls.Add(Me.chkadvanceprinton)
        Me.Controls.Add(Me.chkremarksprintauto)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.cmbformatname)
        Me.Controls.Add(Me.lbl21cmbformatname)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.DataGridView1selecttest)
        Me.Controls.Add(Me.DataGridView1testbooking)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.txtpatientname)
        Me.Controls.Add(Me.lbl21txtpatientname)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.cmbcollectioncenter)
        Me.Controls.Add(Me.lbl21cmbcollectioncenter)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.cmbtitle)
        Me.Controls.Add(Me.lbl21cmbtitle)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.txtregmaxbillno)
        Me.Controls.Add(Me.lbl21txtregmaxbillno)
        Me.Controls.Add(Me.txtcashpay)
        Me.Controls.Add(Me.lbl21txtcashpay)
        Me.Controls.Add(Me.txtotherpay)
        Me.Controls.Add(Me.lbl21txtotherpay)
        Me.Controls.Add(Me.cmbotherpaytype)
        Me.Controls.Add(Me.lbl21cmbotherpaytype)
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.lbl21txtdisper)
        Me.Controls.Add(Me.txtdisamt)
        Me.Controls.Add(Me.lbl21txtdisamt)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.lbl21txtnetamt)
        Me.Controls.Add(Me.txtdue)
        Me.Controls.Add(Me.lbl21txtdue)
        Me.Controls.Add(Me.txtamount)
        Me.Controls.Add(Me.lbl21txtamount)
        Me.Controls.Add(Me.txtpaidamt)
        Me.Controls.Add(Me.lbl21txtpaidamt)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.DataGridView1username)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.lblmaxascno)
        Me.Controls.Add(Me.cmbyear)
        Me.Controls.Add(Me.lbl21cmbyear)
        Me.Controls.Add(Me.txtmobileno)
        Me.Controls.Add(Me.lbl21txtmobileno)
        Me.Controls.Add(Me.chkautocalculation)
        Me.Controls.Add(Me.cmbsampleentryno)
        Me.Controls.Add(Me.lbl21cmbsampleentryno)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbgender)
        Me.Controls.Add(Me.lbl21cmbgender)
        Me.Controls.Add(Me.DataGridView1group)
        Me.Controls.Add(Me.datetimepicker1estbooking)
        Me.Controls.Add(Me.lbl21datetimepicker1estbooking)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.lbl21DateTimePicker1)
        Me.Controls.Add(Me.txtnameoftest)
        Me.Controls.Add(Me.lbl21txtnameoftest)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.lbl21txtage)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.lbl21cmbrefby)
        Me.Name = "labreportingquick"
        Me.Text = "labreportingquick"
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.DataGridView1group, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1username, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1testbooking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1selecttest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2selectedtest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1result, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21cmbrefby As System.Windows.Forms.Label
    Friend WithEvents lbl21txtage As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnameoftest As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1 As System.Windows.Forms.Label
    Friend WithEvents lbl21datetimepicker1estbooking As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgender As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbsampleentryno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmobileno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbyear As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpaidamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamount As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdue As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdisamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdisper As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbotherpaytype As System.Windows.Forms.Label
    Friend WithEvents lbl21txtotherpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcashpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregmaxbillno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtitle As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbcollectioncenter As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpatientname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbformatname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtestregnumber As System.Windows.Forms.Label
    Friend WithEvents lbl21txtgroupname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcollectiondate As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbsamplebillno As System.Windows.Forms.Label

    Friend WithEvents txtcollectiondate As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents cmbsamplebillno As System.Windows.Forms.ComboBox
End Class
