<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class testreportentrysingle
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.txtmobileno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmobileno = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.lbl21txtage = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.txtpaidamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtpaidamt = New System.Windows.Forms.Label()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.txtotherpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtotherpay = New System.Windows.Forms.Label()
        Me.txtcashpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtcashpay = New System.Windows.Forms.Label()
        Me.txtregmaxbillno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregmaxbillno = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgender = New System.Windows.Forms.Label()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrefby = New System.Windows.Forms.Label()
        Me.cmbsampleentryno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbsampleentryno = New System.Windows.Forms.Label()
        Me.datetimepicker1collectiondate = New System.Windows.Forms.DateTimePicker()
        Me.lbl21datetimepicker1collectiondate = New System.Windows.Forms.Label()
        Me.txtpatientname = New System.Windows.Forms.TextBox()
        Me.lbl21txtpatientname = New System.Windows.Forms.Label()
        Me.cmbtitle = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtitle = New System.Windows.Forms.Label()
        Me.DateTimePicker1reportdate = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1reportdate = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.DataGridView1group = New System.Windows.Forms.DataGridView()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.cmbperson = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbperson = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.DataGridView2parameter = New System.Windows.Forms.DataGridView()
        Me.DataGridView1username = New System.Windows.Forms.DataGridView()
        Me.btndel = New System.Windows.Forms.Button()
        Me.btnupdate = New System.Windows.Forms.Button()
        Me.checkbox2 = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.cmbotherpaytype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbotherpaytype = New System.Windows.Forms.Label()
        Me.cmbcollectioncenter = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbcollectioncenter = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cmbpatienttype = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbpatienttype = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.cmbregno = New System.Windows.Forms.TextBox()
        Me.lbl21cmbregno = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.txtpkg = New System.Windows.Forms.TextBox()
        Me.lbl21txtpkg = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.lblcollectiontime = New System.Windows.Forms.DateTimePicker()
        Me.lbl21lblcollectiontime = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.lblreporttime = New System.Windows.Forms.DateTimePicker()
        Me.lbl21lblreporttime = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateTimePicker3receivedate = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker3receivedate = New System.Windows.Forms.Label()
        Me.DateTimePicker4rectime = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker4rectime = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtpatientemtail = New System.Windows.Forms.TextBox()
        Me.lbl21txtpatientemtail = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.DataGridView3patientname = New System.Windows.Forms.DataGridView()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.DataGridView1group, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2parameter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1username, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3patientname, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(10, 23)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "By Format"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'lbl21txtmobileno
        '
        Me.lbl21txtmobileno.AutoSize = True
        Me.lbl21txtmobileno.Location = New System.Drawing.Point(180, 9)
        Me.lbl21txtmobileno.Name = "lbl21txtmobileno"
        Me.lbl21txtmobileno.Text = "Mobile No"
        '
        'txtmobileno
        '
        Me.txtmobileno.Location = New System.Drawing.Point(180, 23)
        Me.txtmobileno.Name = "txtmobileno"
        Me.txtmobileno.Size = New System.Drawing.Size(160, 20)
        Me.txtmobileno.TabIndex = 1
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
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(520, 23)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton2.TabIndex = 3
        Me.RadioButton2.Text = "New Patient"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(690, 23)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(160, 20)
        Me.TextBox3.TabIndex = 4
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(860, 23)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Button5"
        Me.Button5.Visible = False
        Me.Button5.UseVisualStyleBackColor = True
        '
        'lbl21txtpaidamt
        '
        Me.lbl21txtpaidamt.AutoSize = True
        Me.lbl21txtpaidamt.Location = New System.Drawing.Point(10, 54)
        Me.lbl21txtpaidamt.Name = "lbl21txtpaidamt"
        Me.lbl21txtpaidamt.Text = "Paid Amount"
        '
        'txtpaidamt
        '
        Me.txtpaidamt.Location = New System.Drawing.Point(10, 68)
        Me.txtpaidamt.Name = "txtpaidamt"
        Me.txtpaidamt.Size = New System.Drawing.Size(160, 20)
        Me.txtpaidamt.TabIndex = 6
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(180, 68)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton5.TabIndex = 7
        Me.RadioButton5.Text = "Cash + Other Pay"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'lbl21txtotherpay
        '
        Me.lbl21txtotherpay.AutoSize = True
        Me.lbl21txtotherpay.Location = New System.Drawing.Point(350, 54)
        Me.lbl21txtotherpay.Name = "lbl21txtotherpay"
        Me.lbl21txtotherpay.Text = "Other Pay"
        '
        'txtotherpay
        '
        Me.txtotherpay.Location = New System.Drawing.Point(350, 68)
        Me.txtotherpay.Name = "txtotherpay"
        Me.txtotherpay.Size = New System.Drawing.Size(160, 20)
        Me.txtotherpay.TabIndex = 8
        '
        'lbl21txtcashpay
        '
        Me.lbl21txtcashpay.AutoSize = True
        Me.lbl21txtcashpay.Location = New System.Drawing.Point(520, 54)
        Me.lbl21txtcashpay.Name = "lbl21txtcashpay"
        Me.lbl21txtcashpay.Text = "Cash Pay"
        '
        'txtcashpay
        '
        Me.txtcashpay.Location = New System.Drawing.Point(520, 68)
        Me.txtcashpay.Name = "txtcashpay"
        Me.txtcashpay.Size = New System.Drawing.Size(160, 20)
        Me.txtcashpay.TabIndex = 9
        '
        'lbl21txtregmaxbillno
        '
        Me.lbl21txtregmaxbillno.AutoSize = True
        Me.lbl21txtregmaxbillno.Location = New System.Drawing.Point(690, 54)
        Me.lbl21txtregmaxbillno.Name = "lbl21txtregmaxbillno"
        Me.lbl21txtregmaxbillno.Text = "Reg Max Bill No"
        '
        'txtregmaxbillno
        '
        Me.txtregmaxbillno.Location = New System.Drawing.Point(690, 68)
        Me.txtregmaxbillno.Name = "txtregmaxbillno"
        Me.txtregmaxbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtregmaxbillno.TabIndex = 10
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(860, 54)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(860, 68)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress1.TabIndex = 11
        '
        'lbl21cmbgender
        '
        Me.lbl21cmbgender.AutoSize = True
        Me.lbl21cmbgender.Location = New System.Drawing.Point(10, 99)
        Me.lbl21cmbgender.Name = "lbl21cmbgender"
        Me.lbl21cmbgender.Text = "Gender"
        '
        'cmbgender
        '
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Location = New System.Drawing.Point(10, 113)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(160, 21)
        Me.cmbgender.TabIndex = 12
        '
        'lbl21cmbrefby
        '
        Me.lbl21cmbrefby.AutoSize = True
        Me.lbl21cmbrefby.Location = New System.Drawing.Point(180, 99)
        Me.lbl21cmbrefby.Name = "lbl21cmbrefby"
        Me.lbl21cmbrefby.Text = "Ref. By"
        '
        'cmbrefby
        '
        Me.cmbrefby.FormattingEnabled = True
        Me.cmbrefby.Location = New System.Drawing.Point(180, 113)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(160, 21)
        Me.cmbrefby.TabIndex = 13
        '
        'lbl21cmbsampleentryno
        '
        Me.lbl21cmbsampleentryno.AutoSize = True
        Me.lbl21cmbsampleentryno.Location = New System.Drawing.Point(350, 99)
        Me.lbl21cmbsampleentryno.Name = "lbl21cmbsampleentryno"
        Me.lbl21cmbsampleentryno.Text = "Sample Entry No"
        '
        'cmbsampleentryno
        '
        Me.cmbsampleentryno.FormattingEnabled = True
        Me.cmbsampleentryno.Location = New System.Drawing.Point(350, 113)
        Me.cmbsampleentryno.Name = "cmbsampleentryno"
        Me.cmbsampleentryno.Size = New System.Drawing.Size(160, 21)
        Me.cmbsampleentryno.TabIndex = 14
        '
        'lbl21datetimepicker1collectiondate
        '
        Me.lbl21datetimepicker1collectiondate.AutoSize = True
        Me.lbl21datetimepicker1collectiondate.Location = New System.Drawing.Point(520, 99)
        Me.lbl21datetimepicker1collectiondate.Name = "lbl21datetimepicker1collectiondate"
        Me.lbl21datetimepicker1collectiondate.Text = "Collection Date"
        '
        'datetimepicker1collectiondate
        '
        Me.datetimepicker1collectiondate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimepicker1collectiondate.Location = New System.Drawing.Point(520, 113)
        Me.datetimepicker1collectiondate.Name = "datetimepicker1collectiondate"
        Me.datetimepicker1collectiondate.Size = New System.Drawing.Size(160, 20)
        Me.datetimepicker1collectiondate.TabIndex = 15
        '
        'lbl21txtpatientname
        '
        Me.lbl21txtpatientname.AutoSize = True
        Me.lbl21txtpatientname.Location = New System.Drawing.Point(690, 99)
        Me.lbl21txtpatientname.Name = "lbl21txtpatientname"
        Me.lbl21txtpatientname.Text = "Patient Name"
        '
        'txtpatientname
        '
        Me.txtpatientname.Location = New System.Drawing.Point(690, 113)
        Me.txtpatientname.Name = "txtpatientname"
        Me.txtpatientname.Size = New System.Drawing.Size(160, 20)
        Me.txtpatientname.TabIndex = 16
        '
        'lbl21cmbtitle
        '
        Me.lbl21cmbtitle.AutoSize = True
        Me.lbl21cmbtitle.Location = New System.Drawing.Point(860, 99)
        Me.lbl21cmbtitle.Name = "lbl21cmbtitle"
        Me.lbl21cmbtitle.Text = "Title"
        '
        'cmbtitle
        '
        Me.cmbtitle.FormattingEnabled = True
        Me.cmbtitle.Location = New System.Drawing.Point(860, 113)
        Me.cmbtitle.Name = "cmbtitle"
        Me.cmbtitle.Size = New System.Drawing.Size(160, 21)
        Me.cmbtitle.TabIndex = 17
        '
        'lbl21DateTimePicker1reportdate
        '
        Me.lbl21DateTimePicker1reportdate.AutoSize = True
        Me.lbl21DateTimePicker1reportdate.Location = New System.Drawing.Point(10, 144)
        Me.lbl21DateTimePicker1reportdate.Name = "lbl21DateTimePicker1reportdate"
        Me.lbl21DateTimePicker1reportdate.Text = "Report Date"
        '
        'DateTimePicker1reportdate
        '
        Me.DateTimePicker1reportdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1reportdate.Location = New System.Drawing.Point(10, 158)
        Me.DateTimePicker1reportdate.Name = "DateTimePicker1reportdate"
        Me.DateTimePicker1reportdate.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1reportdate.TabIndex = 18
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(180, 158)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker2.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(180, 142)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(160, 15)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Date of Birth"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(520, 158)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 21
        '
        'DataGridView1group
        '
        Me.DataGridView1group.AllowUserToAddRows = False
        Me.DataGridView1group.ColumnCount = 1
        Me.DataGridView1group.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1group.Location = New System.Drawing.Point(10, 423)
        Me.DataGridView1group.Name = "DataGridView1group"
        Me.DataGridView1group.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1group.TabIndex = 22
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(520, 423)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox5.TabIndex = 23
        Me.GroupBox5.Text = ""
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(690, 158)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(160, 25)
        Me.btnsave.TabIndex = 24
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'lbl21cmbperson
        '
        Me.lbl21cmbperson.AutoSize = True
        Me.lbl21cmbperson.Location = New System.Drawing.Point(860, 144)
        Me.lbl21cmbperson.Name = "lbl21cmbperson"
        Me.lbl21cmbperson.Text = "Collection Person"
        '
        'cmbperson
        '
        Me.cmbperson.FormattingEnabled = True
        Me.cmbperson.Location = New System.Drawing.Point(860, 158)
        Me.cmbperson.Name = "cmbperson"
        Me.cmbperson.Size = New System.Drawing.Size(160, 21)
        Me.cmbperson.TabIndex = 25
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 203)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(160, 20)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = ""
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(10, 613)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox6.TabIndex = 27
        Me.GroupBox6.Text = ""
        '
        'DataGridView2parameter
        '
        Me.DataGridView2parameter.AllowUserToAddRows = False
        Me.DataGridView2parameter.ColumnCount = 3
        Me.DataGridView2parameter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2parameter.Location = New System.Drawing.Point(350, 613)
        Me.DataGridView2parameter.Name = "DataGridView2parameter"
        Me.DataGridView2parameter.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView2parameter.TabIndex = 28
        '
        'DataGridView1username
        '
        Me.DataGridView1username.AllowUserToAddRows = False
        Me.DataGridView1username.ColumnCount = 9
        Me.DataGridView1username.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1username.Location = New System.Drawing.Point(10, 803)
        Me.DataGridView1username.Name = "DataGridView1username"
        Me.DataGridView1username.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1username.TabIndex = 29
        '
        'btndel
        '
        Me.btndel.Location = New System.Drawing.Point(180, 203)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(160, 25)
        Me.btndel.TabIndex = 30
        Me.btndel.Text = "Delete"
        Me.btndel.UseVisualStyleBackColor = True
        '
        'btnupdate
        '
        Me.btnupdate.Location = New System.Drawing.Point(350, 203)
        Me.btnupdate.Name = "btnupdate"
        Me.btnupdate.Size = New System.Drawing.Size(160, 25)
        Me.btnupdate.TabIndex = 31
        Me.btnupdate.Text = "Update"
        Me.btnupdate.UseVisualStyleBackColor = True
        '
        'checkbox2
        '
        Me.checkbox2.Location = New System.Drawing.Point(520, 137)
        Me.checkbox2.Name = "checkbox2"
        Me.checkbox2.Size = New System.Drawing.Size(160, 20)
        Me.checkbox2.TabIndex = 32
        Me.checkbox2.Text = "Search Test Name"
        Me.checkbox2.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(520, 803)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox7.TabIndex = 33
        Me.GroupBox7.Text = ""
        '
        'lbl21cmbotherpaytype
        '
        Me.lbl21cmbotherpaytype.AutoSize = True
        Me.lbl21cmbotherpaytype.Location = New System.Drawing.Point(690, 189)
        Me.lbl21cmbotherpaytype.Name = "lbl21cmbotherpaytype"
        Me.lbl21cmbotherpaytype.Text = "Other Pay Type"
        '
        'cmbotherpaytype
        '
        Me.cmbotherpaytype.FormattingEnabled = True
        Me.cmbotherpaytype.Location = New System.Drawing.Point(690, 203)
        Me.cmbotherpaytype.Name = "cmbotherpaytype"
        Me.cmbotherpaytype.Size = New System.Drawing.Size(160, 21)
        Me.cmbotherpaytype.TabIndex = 34
        '
        'lbl21cmbcollectioncenter
        '
        Me.lbl21cmbcollectioncenter.AutoSize = True
        Me.lbl21cmbcollectioncenter.Location = New System.Drawing.Point(860, 189)
        Me.lbl21cmbcollectioncenter.Name = "lbl21cmbcollectioncenter"
        Me.lbl21cmbcollectioncenter.Text = "Collection Center"
        '
        'cmbcollectioncenter
        '
        Me.cmbcollectioncenter.FormattingEnabled = True
        Me.cmbcollectioncenter.Location = New System.Drawing.Point(860, 203)
        Me.cmbcollectioncenter.Name = "cmbcollectioncenter"
        Me.cmbcollectioncenter.Size = New System.Drawing.Size(160, 21)
        Me.cmbcollectioncenter.TabIndex = 35
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(10, 248)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(160, 20)
        Me.Label20.TabIndex = 36
        Me.Label20.Text = ""
        '
        'lbl21cmbpatienttype
        '
        Me.lbl21cmbpatienttype.AutoSize = True
        Me.lbl21cmbpatienttype.Location = New System.Drawing.Point(180, 234)
        Me.lbl21cmbpatienttype.Name = "lbl21cmbpatienttype"
        Me.lbl21cmbpatienttype.Text = "Patient Type"
        '
        'cmbpatienttype
        '
        Me.cmbpatienttype.FormattingEnabled = True
        Me.cmbpatienttype.Location = New System.Drawing.Point(180, 248)
        Me.cmbpatienttype.Name = "cmbpatienttype"
        Me.cmbpatienttype.Size = New System.Drawing.Size(160, 21)
        Me.cmbpatienttype.TabIndex = 37
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(350, 248)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(160, 20)
        Me.Label19.TabIndex = 38
        Me.Label19.Text = ""
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 993)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 39
        '
        'lbl21cmbregno
        '
        Me.lbl21cmbregno.AutoSize = True
        Me.lbl21cmbregno.Location = New System.Drawing.Point(520, 234)
        Me.lbl21cmbregno.Name = "lbl21cmbregno"
        Me.lbl21cmbregno.Text = "Reg Id"
        '
        'cmbregno
        '
        Me.cmbregno.Location = New System.Drawing.Point(520, 248)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 20)
        Me.cmbregno.TabIndex = 40
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(690, 248)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(160, 20)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "Search By"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(860, 248)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 42
        '
        'lbl21txtpkg
        '
        Me.lbl21txtpkg.AutoSize = True
        Me.lbl21txtpkg.Location = New System.Drawing.Point(10, 279)
        Me.lbl21txtpkg.Name = "lbl21txtpkg"
        Me.lbl21txtpkg.Text = "Pkg"
        '
        'txtpkg
        '
        Me.txtpkg.Location = New System.Drawing.Point(10, 293)
        Me.txtpkg.Name = "txtpkg"
        Me.txtpkg.Size = New System.Drawing.Size(160, 20)
        Me.txtpkg.TabIndex = 43
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(180, 293)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 44
        Me.Button6.Text = "Update"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'lbl21lblcollectiontime
        '
        Me.lbl21lblcollectiontime.AutoSize = True
        Me.lbl21lblcollectiontime.Location = New System.Drawing.Point(350, 279)
        Me.lbl21lblcollectiontime.Name = "lbl21lblcollectiontime"
        Me.lbl21lblcollectiontime.Text = "Collection Time"
        '
        'lblcollectiontime
        '
        Me.lblcollectiontime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.lblcollectiontime.Location = New System.Drawing.Point(350, 293)
        Me.lblcollectiontime.Name = "lblcollectiontime"
        Me.lblcollectiontime.Size = New System.Drawing.Size(160, 20)
        Me.lblcollectiontime.TabIndex = 45
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(520, 293)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 46
        Me.CheckBox1.Text = "Auto Collection Time"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'lbl21lblreporttime
        '
        Me.lbl21lblreporttime.AutoSize = True
        Me.lbl21lblreporttime.Location = New System.Drawing.Point(690, 279)
        Me.lbl21lblreporttime.Name = "lbl21lblreporttime"
        Me.lbl21lblreporttime.Text = "Report Time"
        '
        'lblreporttime
        '
        Me.lblreporttime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.lblreporttime.Location = New System.Drawing.Point(690, 293)
        Me.lblreporttime.Name = "lblreporttime"
        Me.lblreporttime.Size = New System.Drawing.Size(160, 20)
        Me.lblreporttime.TabIndex = 47
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(860, 293)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 20)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = ""
        '
        'lbl21DateTimePicker3receivedate
        '
        Me.lbl21DateTimePicker3receivedate.AutoSize = True
        Me.lbl21DateTimePicker3receivedate.Location = New System.Drawing.Point(10, 324)
        Me.lbl21DateTimePicker3receivedate.Name = "lbl21DateTimePicker3receivedate"
        Me.lbl21DateTimePicker3receivedate.Text = "Receive Date"
        '
        'DateTimePicker3receivedate
        '
        Me.DateTimePicker3receivedate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3receivedate.Location = New System.Drawing.Point(10, 338)
        Me.DateTimePicker3receivedate.Name = "DateTimePicker3receivedate"
        Me.DateTimePicker3receivedate.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker3receivedate.TabIndex = 49
        '
        'lbl21DateTimePicker4rectime
        '
        Me.lbl21DateTimePicker4rectime.AutoSize = True
        Me.lbl21DateTimePicker4rectime.Location = New System.Drawing.Point(180, 324)
        Me.lbl21DateTimePicker4rectime.Name = "lbl21DateTimePicker4rectime"
        Me.lbl21DateTimePicker4rectime.Text = "Received Time"
        '
        'DateTimePicker4rectime
        '
        Me.DateTimePicker4rectime.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker4rectime.Location = New System.Drawing.Point(180, 338)
        Me.DateTimePicker4rectime.Name = "DateTimePicker4rectime"
        Me.DateTimePicker4rectime.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker4rectime.TabIndex = 50
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(350, 338)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(160, 20)
        Me.Label12.TabIndex = 51
        Me.Label12.Text = ""
        '
        'lbl21txtpatientemtail
        '
        Me.lbl21txtpatientemtail.AutoSize = True
        Me.lbl21txtpatientemtail.Location = New System.Drawing.Point(520, 324)
        Me.lbl21txtpatientemtail.Name = "lbl21txtpatientemtail"
        Me.lbl21txtpatientemtail.Text = "Patient Email"
        '
        'txtpatientemtail
        '
        Me.txtpatientemtail.Location = New System.Drawing.Point(520, 338)
        Me.txtpatientemtail.Name = "txtpatientemtail"
        Me.txtpatientemtail.Size = New System.Drawing.Size(160, 20)
        Me.txtpatientemtail.TabIndex = 52
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(690, 338)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(160, 20)
        Me.Label13.TabIndex = 53
        Me.Label13.Text = ""
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(860, 338)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(160, 20)
        Me.Label34.TabIndex = 54
        Me.Label34.Text = ""
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(10, 383)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(160, 20)
        Me.Label35.TabIndex = 55
        Me.Label35.Text = ""
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(180, 383)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(160, 20)
        Me.Label23.TabIndex = 56
        Me.Label23.Text = "Label23"
        Me.Label23.Visible = False
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(350, 383)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton3.TabIndex = 57
        Me.RadioButton3.Text = "Parameters"
        Me.RadioButton3.Visible = False
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'DataGridView3patientname
        '
        Me.DataGridView3patientname.AllowUserToAddRows = False
        Me.DataGridView3patientname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3patientname.Location = New System.Drawing.Point(520, 993)
        Me.DataGridView3patientname.Name = "DataGridView3patientname"
        Me.DataGridView3patientname.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView3patientname.TabIndex = 58
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(520, 369)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        Me.lbl21txtname.Visible = False
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(520, 383)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 20)
        Me.txtname.TabIndex = 59
        Me.txtname.Visible = False
        '
        'testreportentrysingle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 835)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.DataGridView3patientname)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtpatientemtail)
        Me.Controls.Add(Me.lbl21txtpatientemtail)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.DateTimePicker4rectime)
        Me.Controls.Add(Me.lbl21DateTimePicker4rectime)
        Me.Controls.Add(Me.DateTimePicker3receivedate)
        Me.Controls.Add(Me.lbl21DateTimePicker3receivedate)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblreporttime)
        Me.Controls.Add(Me.lbl21lblreporttime)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.lblcollectiontime)
        Me.Controls.Add(Me.lbl21lblcollectiontime)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.txtpkg)
        Me.Controls.Add(Me.lbl21txtpkg)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.lbl21cmbregno)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.cmbpatienttype)
        Me.Controls.Add(Me.lbl21cmbpatienttype)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.cmbcollectioncenter)
        Me.Controls.Add(Me.lbl21cmbcollectioncenter)
        Me.Controls.Add(Me.cmbotherpaytype)
        Me.Controls.Add(Me.lbl21cmbotherpaytype)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.checkbox2)
        Me.Controls.Add(Me.btnupdate)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.DataGridView1username)
        Me.Controls.Add(Me.DataGridView2parameter)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cmbperson)
        Me.Controls.Add(Me.lbl21cmbperson)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.DataGridView1group)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1reportdate)
        Me.Controls.Add(Me.lbl21DateTimePicker1reportdate)
        Me.Controls.Add(Me.cmbtitle)
        Me.Controls.Add(Me.lbl21cmbtitle)
        Me.Controls.Add(Me.txtpatientname)
        Me.Controls.Add(Me.lbl21txtpatientname)
        Me.Controls.Add(Me.datetimepicker1collectiondate)
        Me.Controls.Add(Me.lbl21datetimepicker1collectiondate)
        Me.Controls.Add(Me.cmbsampleentryno)
        Me.Controls.Add(Me.lbl21cmbsampleentryno)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.lbl21cmbrefby)
        Me.Controls.Add(Me.cmbgender)
        Me.Controls.Add(Me.lbl21cmbgender)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.txtregmaxbillno)
        Me.Controls.Add(Me.lbl21txtregmaxbillno)
        Me.Controls.Add(Me.txtcashpay)
        Me.Controls.Add(Me.lbl21txtcashpay)
        Me.Controls.Add(Me.txtotherpay)
        Me.Controls.Add(Me.lbl21txtotherpay)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.txtpaidamt)
        Me.Controls.Add(Me.lbl21txtpaidamt)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.lbl21txtage)
        Me.Controls.Add(Me.txtmobileno)
        Me.Controls.Add(Me.lbl21txtmobileno)
        Me.Controls.Add(Me.RadioButton1)
        Me.Name = "testreportentrysingle"
        Me.Text = "testreportentrysingle"
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.DataGridView1group, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2parameter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1username, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3patientname, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21txtmobileno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtage As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpaidamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtotherpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcashpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregmaxbillno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgender As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrefby As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbsampleentryno As System.Windows.Forms.Label
    Friend WithEvents lbl21datetimepicker1collectiondate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpatientname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtitle As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1reportdate As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbperson As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbotherpaytype As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbcollectioncenter As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbpatienttype As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpkg As System.Windows.Forms.Label
    Friend WithEvents lbl21lblcollectiontime As System.Windows.Forms.Label
    Friend WithEvents lbl21lblreporttime As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker3receivedate As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker4rectime As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpatientemtail As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridView3patientname As System.Windows.Forms.DataGridView
    Friend WithEvents txtname As System.Windows.Forms.TextBox
End Class
