<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class drprecribeentrydetail
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1 = New System.Windows.Forms.Label()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DATETIMEPIKERreg = New System.Windows.Forms.Label()
        Me.cmbtitle = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtitle = New System.Windows.Forms.Label()
        Me.txtprbpm = New System.Windows.Forms.TextBox()
        Me.lbl21txtprbpm = New System.Windows.Forms.Label()
        Me.txtspo2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtspo2 = New System.Windows.Forms.Label()
        Me.txtmob2 = New System.Windows.Forms.ComboBox()
        Me.lbl21txtmob2 = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.lbl21txtage = New System.Windows.Forms.Label()
        Me.txtcity = New System.Windows.Forms.ComboBox()
        Me.lbl21txtcity = New System.Windows.Forms.Label()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgender = New System.Windows.Forms.Label()
        Me.txtweight = New System.Windows.Forms.TextBox()
        Me.lbl21txtweight = New System.Windows.Forms.Label()
        Me.txtheight = New System.Windows.Forms.TextBox()
        Me.lbl21txtheight = New System.Windows.Forms.Label()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtmob1 = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.cmbcatogryofpatient = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbcatogryofpatient = New System.Windows.Forms.Label()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrefby = New System.Windows.Forms.Label()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregno = New System.Windows.Forms.Label()
        Me.regno = New System.Windows.Forms.Label()
        Me.txttestname = New System.Windows.Forms.TextBox()
        Me.lbl21txttestname = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.txtadvice = New System.Windows.Forms.TextBox()
        Me.lbl21txtadvice = New System.Windows.Forms.Label()
        Me.txtcase = New System.Windows.Forms.TextBox()
        Me.lbl21txtcase = New System.Windows.Forms.Label()
        Me.cnbdose = New System.Windows.Forms.ComboBox()
        Me.lbl21cnbdose = New System.Windows.Forms.Label()
        Me.cmbmedicine = New System.Windows.Forms.TextBox()
        Me.lbl21cmbmedicine = New System.Windows.Forms.Label()
        Me.cmbtime = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtime = New System.Windows.Forms.Label()
        Me.cmbdays = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbdays = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DataGridView1diagnocis = New System.Windows.Forms.DataGridView()
        Me.txtpaidfee = New System.Windows.Forms.TextBox()
        Me.lbl21txtpaidfee = New System.Windows.Forms.Label()
        Me.RichTextBox1test = New System.Windows.Forms.RichTextBox()
        Me.btnsavenew = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.txtnameofrelation = New System.Windows.Forms.TextBox()
        Me.lbl21txtnameofrelation = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.RadioButton1reg = New System.Windows.Forms.RadioButton()
        Me.RadioButton2test = New System.Windows.Forms.RadioButton()
        Me.RadioButton3med = New System.Windows.Forms.RadioButton()
        Me.btnsaveold = New System.Windows.Forms.Button()
        Me.txtentryno = New System.Windows.Forms.ComboBox()
        Me.lbl21txtentryno = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.txtremarks1 = New System.Windows.Forms.DateTimePicker()
        Me.lbl21txtremarks1 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.DataGridView1diagnocis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(10, 363)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.Text = ""
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(350, 363)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.Text = "Prescription"
        '
        'lbl21DateTimePicker1
        '
        Me.lbl21DateTimePicker1.AutoSize = True
        Me.lbl21DateTimePicker1.Location = New System.Drawing.Point(10, 9)
        Me.lbl21DateTimePicker1.Name = "lbl21DateTimePicker1"
        Me.lbl21DateTimePicker1.Text = "Date"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(10, 23)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1.TabIndex = 2
        '
        'lbl21DATETIMEPIKERreg
        '
        Me.lbl21DATETIMEPIKERreg.AutoSize = True
        Me.lbl21DATETIMEPIKERreg.Location = New System.Drawing.Point(180, 9)
        Me.lbl21DATETIMEPIKERreg.Name = "lbl21DATETIMEPIKERreg"
        Me.lbl21DATETIMEPIKERreg.Text = "Reg Date"
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(180, 23)
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(160, 20)
        Me.DATETIMEPIKERreg.TabIndex = 3
        '
        'lbl21cmbtitle
        '
        Me.lbl21cmbtitle.AutoSize = True
        Me.lbl21cmbtitle.Location = New System.Drawing.Point(350, 9)
        Me.lbl21cmbtitle.Name = "lbl21cmbtitle"
        Me.lbl21cmbtitle.Text = "Title"
        '
        'cmbtitle
        '
        Me.cmbtitle.FormattingEnabled = True
        Me.cmbtitle.Location = New System.Drawing.Point(350, 23)
        Me.cmbtitle.Name = "cmbtitle"
        Me.cmbtitle.Size = New System.Drawing.Size(160, 21)
        Me.cmbtitle.TabIndex = 4
        '
        'lbl21txtprbpm
        '
        Me.lbl21txtprbpm.AutoSize = True
        Me.lbl21txtprbpm.Location = New System.Drawing.Point(520, 9)
        Me.lbl21txtprbpm.Name = "lbl21txtprbpm"
        Me.lbl21txtprbpm.Text = "Pulse (bpm)"
        '
        'txtprbpm
        '
        Me.txtprbpm.Location = New System.Drawing.Point(520, 23)
        Me.txtprbpm.Name = "txtprbpm"
        Me.txtprbpm.Size = New System.Drawing.Size(160, 20)
        Me.txtprbpm.TabIndex = 5
        '
        'lbl21txtspo2
        '
        Me.lbl21txtspo2.AutoSize = True
        Me.lbl21txtspo2.Location = New System.Drawing.Point(690, 9)
        Me.lbl21txtspo2.Name = "lbl21txtspo2"
        Me.lbl21txtspo2.Text = "SpO2"
        '
        'txtspo2
        '
        Me.txtspo2.Location = New System.Drawing.Point(690, 23)
        Me.txtspo2.Name = "txtspo2"
        Me.txtspo2.Size = New System.Drawing.Size(160, 20)
        Me.txtspo2.TabIndex = 6
        '
        'lbl21txtmob2
        '
        Me.lbl21txtmob2.AutoSize = True
        Me.lbl21txtmob2.Location = New System.Drawing.Point(860, 9)
        Me.lbl21txtmob2.Name = "lbl21txtmob2"
        Me.lbl21txtmob2.Text = "Mobile 2"
        '
        'txtmob2
        '
        Me.txtmob2.FormattingEnabled = True
        Me.txtmob2.Location = New System.Drawing.Point(860, 23)
        Me.txtmob2.Name = "txtmob2"
        Me.txtmob2.Size = New System.Drawing.Size(160, 21)
        Me.txtmob2.TabIndex = 7
        '
        'lbl21txtage
        '
        Me.lbl21txtage.AutoSize = True
        Me.lbl21txtage.Location = New System.Drawing.Point(10, 54)
        Me.lbl21txtage.Name = "lbl21txtage"
        Me.lbl21txtage.Text = "Age"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(10, 68)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 8
        '
        'lbl21txtcity
        '
        Me.lbl21txtcity.AutoSize = True
        Me.lbl21txtcity.Location = New System.Drawing.Point(180, 54)
        Me.lbl21txtcity.Name = "lbl21txtcity"
        Me.lbl21txtcity.Text = "City"
        '
        'txtcity
        '
        Me.txtcity.FormattingEnabled = True
        Me.txtcity.Location = New System.Drawing.Point(180, 68)
        Me.txtcity.Name = "txtcity"
        Me.txtcity.Size = New System.Drawing.Size(160, 21)
        Me.txtcity.TabIndex = 9
        '
        'lbl21cmbgender
        '
        Me.lbl21cmbgender.AutoSize = True
        Me.lbl21cmbgender.Location = New System.Drawing.Point(350, 54)
        Me.lbl21cmbgender.Name = "lbl21cmbgender"
        Me.lbl21cmbgender.Text = "Gender"
        '
        'cmbgender
        '
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Location = New System.Drawing.Point(350, 68)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(160, 21)
        Me.cmbgender.TabIndex = 10
        '
        'lbl21txtweight
        '
        Me.lbl21txtweight.AutoSize = True
        Me.lbl21txtweight.Location = New System.Drawing.Point(520, 54)
        Me.lbl21txtweight.Name = "lbl21txtweight"
        Me.lbl21txtweight.Text = "Weight"
        '
        'txtweight
        '
        Me.txtweight.Location = New System.Drawing.Point(520, 68)
        Me.txtweight.Name = "txtweight"
        Me.txtweight.Size = New System.Drawing.Size(160, 20)
        Me.txtweight.TabIndex = 11
        '
        'lbl21txtheight
        '
        Me.lbl21txtheight.AutoSize = True
        Me.lbl21txtheight.Location = New System.Drawing.Point(690, 54)
        Me.lbl21txtheight.Name = "lbl21txtheight"
        Me.lbl21txtheight.Text = "Height"
        '
        'txtheight
        '
        Me.txtheight.Location = New System.Drawing.Point(690, 68)
        Me.txtheight.Name = "txtheight"
        Me.txtheight.Size = New System.Drawing.Size(160, 20)
        Me.txtheight.TabIndex = 12
        '
        'lbl21txtmob1
        '
        Me.lbl21txtmob1.AutoSize = True
        Me.lbl21txtmob1.Location = New System.Drawing.Point(860, 54)
        Me.lbl21txtmob1.Name = "lbl21txtmob1"
        Me.lbl21txtmob1.Text = "Mobile 1"
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(860, 68)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(160, 20)
        Me.txtmob1.TabIndex = 13
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(10, 99)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(10, 113)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress1.TabIndex = 14
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(180, 99)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(180, 113)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 20)
        Me.txtname.TabIndex = 15
        '
        'lbl21cmbcatogryofpatient
        '
        Me.lbl21cmbcatogryofpatient.AutoSize = True
        Me.lbl21cmbcatogryofpatient.Location = New System.Drawing.Point(350, 99)
        Me.lbl21cmbcatogryofpatient.Name = "lbl21cmbcatogryofpatient"
        Me.lbl21cmbcatogryofpatient.Text = "Patient Category"
        '
        'cmbcatogryofpatient
        '
        Me.cmbcatogryofpatient.FormattingEnabled = True
        Me.cmbcatogryofpatient.Location = New System.Drawing.Point(350, 113)
        Me.cmbcatogryofpatient.Name = "cmbcatogryofpatient"
        Me.cmbcatogryofpatient.Size = New System.Drawing.Size(160, 21)
        Me.cmbcatogryofpatient.TabIndex = 16
        '
        'lbl21cmbrefby
        '
        Me.lbl21cmbrefby.AutoSize = True
        Me.lbl21cmbrefby.Location = New System.Drawing.Point(520, 99)
        Me.lbl21cmbrefby.Name = "lbl21cmbrefby"
        Me.lbl21cmbrefby.Text = "Ref. By"
        '
        'cmbrefby
        '
        Me.cmbrefby.FormattingEnabled = True
        Me.cmbrefby.Location = New System.Drawing.Point(520, 113)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(160, 21)
        Me.cmbrefby.TabIndex = 17
        '
        'lbl21txtregno
        '
        Me.lbl21txtregno.AutoSize = True
        Me.lbl21txtregno.Location = New System.Drawing.Point(690, 99)
        Me.lbl21txtregno.Name = "lbl21txtregno"
        Me.lbl21txtregno.Text = "Reg Id"
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(690, 113)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 18
        '
        'regno
        '
        Me.regno.Location = New System.Drawing.Point(860, 113)
        Me.regno.Name = "regno"
        Me.regno.Size = New System.Drawing.Size(160, 20)
        Me.regno.TabIndex = 19
        Me.regno.Text = ""
        '
        'lbl21txttestname
        '
        Me.lbl21txttestname.AutoSize = True
        Me.lbl21txttestname.Location = New System.Drawing.Point(10, 144)
        Me.lbl21txttestname.Name = "lbl21txttestname"
        Me.lbl21txttestname.Text = "Test Name"
        '
        'txttestname
        '
        Me.txttestname.Location = New System.Drawing.Point(10, 158)
        Me.txttestname.Name = "txttestname"
        Me.txttestname.Size = New System.Drawing.Size(160, 20)
        Me.txttestname.TabIndex = 20
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(180, 158)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "New Prescription"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(350, 158)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 22
        Me.Button2.Text = "Edit Prescription"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'lbl21txtadvice
        '
        Me.lbl21txtadvice.AutoSize = True
        Me.lbl21txtadvice.Location = New System.Drawing.Point(520, 144)
        Me.lbl21txtadvice.Name = "lbl21txtadvice"
        Me.lbl21txtadvice.Text = "Advice"
        '
        'txtadvice
        '
        Me.txtadvice.Location = New System.Drawing.Point(520, 158)
        Me.txtadvice.Name = "txtadvice"
        Me.txtadvice.Size = New System.Drawing.Size(160, 20)
        Me.txtadvice.TabIndex = 23
        '
        'lbl21txtcase
        '
        Me.lbl21txtcase.AutoSize = True
        Me.lbl21txtcase.Location = New System.Drawing.Point(690, 144)
        Me.lbl21txtcase.Name = "lbl21txtcase"
        Me.lbl21txtcase.Text = "Case"
        '
        'txtcase
        '
        Me.txtcase.Location = New System.Drawing.Point(690, 158)
        Me.txtcase.Name = "txtcase"
        Me.txtcase.Size = New System.Drawing.Size(160, 20)
        Me.txtcase.TabIndex = 24
        '
        'lbl21cnbdose
        '
        Me.lbl21cnbdose.AutoSize = True
        Me.lbl21cnbdose.Location = New System.Drawing.Point(860, 144)
        Me.lbl21cnbdose.Name = "lbl21cnbdose"
        Me.lbl21cnbdose.Text = "Dose"
        '
        'cnbdose
        '
        Me.cnbdose.FormattingEnabled = True
        Me.cnbdose.Location = New System.Drawing.Point(860, 158)
        Me.cnbdose.Name = "cnbdose"
        Me.cnbdose.Size = New System.Drawing.Size(160, 21)
        Me.cnbdose.TabIndex = 25
        '
        'lbl21cmbmedicine
        '
        Me.lbl21cmbmedicine.AutoSize = True
        Me.lbl21cmbmedicine.Location = New System.Drawing.Point(10, 189)
        Me.lbl21cmbmedicine.Name = "lbl21cmbmedicine"
        Me.lbl21cmbmedicine.Text = "Medicine"
        '
        'cmbmedicine
        '
        Me.cmbmedicine.Location = New System.Drawing.Point(10, 203)
        Me.cmbmedicine.Name = "cmbmedicine"
        Me.cmbmedicine.Size = New System.Drawing.Size(160, 20)
        Me.cmbmedicine.TabIndex = 26
        '
        'lbl21cmbtime
        '
        Me.lbl21cmbtime.AutoSize = True
        Me.lbl21cmbtime.Location = New System.Drawing.Point(180, 189)
        Me.lbl21cmbtime.Name = "lbl21cmbtime"
        Me.lbl21cmbtime.Text = "Time"
        '
        'cmbtime
        '
        Me.cmbtime.FormattingEnabled = True
        Me.cmbtime.Location = New System.Drawing.Point(180, 203)
        Me.cmbtime.Name = "cmbtime"
        Me.cmbtime.Size = New System.Drawing.Size(160, 21)
        Me.cmbtime.TabIndex = 27
        '
        'lbl21cmbdays
        '
        Me.lbl21cmbdays.AutoSize = True
        Me.lbl21cmbdays.Location = New System.Drawing.Point(350, 189)
        Me.lbl21cmbdays.Name = "lbl21cmbdays"
        Me.lbl21cmbdays.Text = "Days"
        '
        'cmbdays
        '
        Me.cmbdays.FormattingEnabled = True
        Me.cmbdays.Location = New System.Drawing.Point(350, 203)
        Me.cmbdays.Name = "cmbdays"
        Me.cmbdays.Size = New System.Drawing.Size(160, 21)
        Me.cmbdays.TabIndex = 28
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(520, 203)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 29
        Me.Button3.Text = "Add Medicine"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'DataGridView1diagnocis
        '
        Me.DataGridView1diagnocis.AllowUserToAddRows = False
        Me.DataGridView1diagnocis.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1diagnocis.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.DataGridView1diagnocis.ColumnCount = 5
        Me.DataGridView1diagnocis.Location = New System.Drawing.Point(10, 463)
        Me.DataGridView1diagnocis.Name = "DataGridView1diagnocis"
        Me.DataGridView1diagnocis.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1diagnocis.TabIndex = 30
        '
        'lbl21txtpaidfee
        '
        Me.lbl21txtpaidfee.AutoSize = True
        Me.lbl21txtpaidfee.Location = New System.Drawing.Point(690, 189)
        Me.lbl21txtpaidfee.Name = "lbl21txtpaidfee"
        Me.lbl21txtpaidfee.Text = "Paid Fee"
        '
        'txtpaidfee
        '
        Me.txtpaidfee.Location = New System.Drawing.Point(690, 203)
        Me.txtpaidfee.Name = "txtpaidfee"
        Me.txtpaidfee.Size = New System.Drawing.Size(160, 20)
        Me.txtpaidfee.TabIndex = 31
        '
        'RichTextBox1test
        '
        Me.RichTextBox1test.Location = New System.Drawing.Point(520, 463)
        Me.RichTextBox1test.Name = "RichTextBox1test"
        Me.RichTextBox1test.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox1test.TabIndex = 32
        '
        'btnsavenew
        '
        Me.btnsavenew.Location = New System.Drawing.Point(860, 203)
        Me.btnsavenew.Name = "btnsavenew"
        Me.btnsavenew.Size = New System.Drawing.Size(160, 25)
        Me.btnsavenew.TabIndex = 33
        Me.btnsavenew.Text = "Save New"
        Me.btnsavenew.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(10, 248)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 34
        Me.Button6.Text = "Update and Print"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(180, 248)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 35
        Me.Button5.Text = "Delete Prescription"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(350, 248)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 36
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'lbl21txtnameofrelation
        '
        Me.lbl21txtnameofrelation.AutoSize = True
        Me.lbl21txtnameofrelation.Location = New System.Drawing.Point(520, 234)
        Me.lbl21txtnameofrelation.Name = "lbl21txtnameofrelation"
        Me.lbl21txtnameofrelation.Text = "Name of Relation"
        '
        'txtnameofrelation
        '
        Me.txtnameofrelation.Location = New System.Drawing.Point(520, 248)
        Me.txtnameofrelation.Name = "txtnameofrelation"
        Me.txtnameofrelation.Size = New System.Drawing.Size(160, 20)
        Me.txtnameofrelation.TabIndex = 37
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(10, 653)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox7.TabIndex = 38
        Me.GroupBox7.Text = "Search Saved Prescription"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(350, 653)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 39
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        Me.DataGridView4.Location = New System.Drawing.Point(10, 843)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView4.TabIndex = 40
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.ColumnCount = 2
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Location = New System.Drawing.Point(520, 843)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView3.TabIndex = 41
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnCount = 2
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(10, 1033)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView2.TabIndex = 42
        '
        'DataGridView5
        '
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.DataGridView5.Location = New System.Drawing.Point(520, 1033)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView5.TabIndex = 43
        '
        'RadioButton1reg
        '
        Me.RadioButton1reg.Location = New System.Drawing.Point(690, 248)
        Me.RadioButton1reg.Name = "RadioButton1reg"
        Me.RadioButton1reg.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton1reg.TabIndex = 44
        Me.RadioButton1reg.Text = "Registration"
        Me.RadioButton1reg.UseVisualStyleBackColor = True
        '
        'RadioButton2test
        '
        Me.RadioButton2test.Location = New System.Drawing.Point(860, 248)
        Me.RadioButton2test.Name = "RadioButton2test"
        Me.RadioButton2test.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton2test.TabIndex = 45
        Me.RadioButton2test.Text = "Tests"
        Me.RadioButton2test.UseVisualStyleBackColor = True
        '
        'RadioButton3med
        '
        Me.RadioButton3med.Location = New System.Drawing.Point(10, 293)
        Me.RadioButton3med.Name = "RadioButton3med"
        Me.RadioButton3med.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton3med.TabIndex = 46
        Me.RadioButton3med.Text = "Medicines"
        Me.RadioButton3med.UseVisualStyleBackColor = True
        '
        'btnsaveold
        '
        Me.btnsaveold.Location = New System.Drawing.Point(180, 293)
        Me.btnsaveold.Name = "btnsaveold"
        Me.btnsaveold.Size = New System.Drawing.Size(160, 25)
        Me.btnsaveold.TabIndex = 47
        Me.btnsaveold.Text = "Save Old"
        Me.btnsaveold.UseVisualStyleBackColor = True
        '
        'lbl21txtentryno
        '
        Me.lbl21txtentryno.AutoSize = True
        Me.lbl21txtentryno.Location = New System.Drawing.Point(350, 279)
        Me.lbl21txtentryno.Name = "lbl21txtentryno"
        Me.lbl21txtentryno.Text = "Opd Id No"
        '
        'txtentryno
        '
        Me.txtentryno.FormattingEnabled = True
        Me.txtentryno.Location = New System.Drawing.Point(350, 293)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(160, 21)
        Me.txtentryno.TabIndex = 48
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
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Medicine"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "Days"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Dose"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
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
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(520, 293)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 25)
        Me.Button8.TabIndex = 49
        Me.Button8.Text = "Button8"
        Me.Button8.Visible = False
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(690, 293)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1.TabIndex = 50
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(860, 293)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 51
        Me.TextBox2.Visible = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(10, 323)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 52
        Me.Button7.Text = "Button7"
        Me.Button7.Visible = False
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(180, 323)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(160, 20)
        Me.TextBox3.TabIndex = 53
        Me.TextBox3.Visible = False
        '
        'lbl21txtremarks1
        '
        Me.lbl21txtremarks1.AutoSize = True
        Me.lbl21txtremarks1.Location = New System.Drawing.Point(690, 318)
        Me.lbl21txtremarks1.Name = "lbl21txtremarks1"
        Me.lbl21txtremarks1.Text = "Next Visit Date"
        '
        'txtremarks1
        '
        Me.txtremarks1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtremarks1.Location = New System.Drawing.Point(690, 332)
        Me.txtremarks1.Name = "txtremarks1"
        Me.txtremarks1.Size = New System.Drawing.Size(160, 20)
        Me.txtremarks1.TabIndex = 54
        '
        'drprecribeentrydetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 805)
        Me.Controls.Add(Me.txtremarks1)
        Me.Controls.Add(Me.lbl21txtremarks1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.lbl21txtentryno)
        Me.Controls.Add(Me.btnsaveold)
        Me.Controls.Add(Me.RadioButton3med)
        Me.Controls.Add(Me.RadioButton2test)
        Me.Controls.Add(Me.RadioButton1reg)
        Me.Controls.Add(Me.DataGridView5)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.DataGridView4)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.txtnameofrelation)
        Me.Controls.Add(Me.lbl21txtnameofrelation)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.btnsavenew)
        Me.Controls.Add(Me.RichTextBox1test)
        Me.Controls.Add(Me.txtpaidfee)
        Me.Controls.Add(Me.lbl21txtpaidfee)
        Me.Controls.Add(Me.DataGridView1diagnocis)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.cmbdays)
        Me.Controls.Add(Me.lbl21cmbdays)
        Me.Controls.Add(Me.cmbtime)
        Me.Controls.Add(Me.lbl21cmbtime)
        Me.Controls.Add(Me.cmbmedicine)
        Me.Controls.Add(Me.lbl21cmbmedicine)
        Me.Controls.Add(Me.cnbdose)
        Me.Controls.Add(Me.lbl21cnbdose)
        Me.Controls.Add(Me.txtcase)
        Me.Controls.Add(Me.lbl21txtcase)
        Me.Controls.Add(Me.txtadvice)
        Me.Controls.Add(Me.lbl21txtadvice)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txttestname)
        Me.Controls.Add(Me.lbl21txttestname)
        Me.Controls.Add(Me.regno)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.lbl21txtregno)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.lbl21cmbrefby)
        Me.Controls.Add(Me.cmbcatogryofpatient)
        Me.Controls.Add(Me.lbl21cmbcatogryofpatient)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.txtmob1)
        Me.Controls.Add(Me.lbl21txtmob1)
        Me.Controls.Add(Me.txtheight)
        Me.Controls.Add(Me.lbl21txtheight)
        Me.Controls.Add(Me.txtweight)
        Me.Controls.Add(Me.lbl21txtweight)
        Me.Controls.Add(Me.cmbgender)
        Me.Controls.Add(Me.lbl21cmbgender)
        Me.Controls.Add(Me.txtcity)
        Me.Controls.Add(Me.lbl21txtcity)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.lbl21txtage)
        Me.Controls.Add(Me.txtmob2)
        Me.Controls.Add(Me.lbl21txtmob2)
        Me.Controls.Add(Me.txtspo2)
        Me.Controls.Add(Me.lbl21txtspo2)
        Me.Controls.Add(Me.txtprbpm)
        Me.Controls.Add(Me.lbl21txtprbpm)
        Me.Controls.Add(Me.cmbtitle)
        Me.Controls.Add(Me.lbl21cmbtitle)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.lbl21DATETIMEPIKERreg)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.lbl21DateTimePicker1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "drprecribeentrydetail"
        Me.Text = "drprecribeentrydetail"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.DataGridView1diagnocis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21DateTimePicker1 As System.Windows.Forms.Label
    Friend WithEvents lbl21DATETIMEPIKERreg As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtitle As System.Windows.Forms.Label
    Friend WithEvents lbl21txtprbpm As System.Windows.Forms.Label
    Friend WithEvents lbl21txtspo2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmob2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtage As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcity As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgender As System.Windows.Forms.Label
    Friend WithEvents lbl21txtweight As System.Windows.Forms.Label
    Friend WithEvents lbl21txtheight As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmob1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbcatogryofpatient As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrefby As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txttestname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtadvice As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcase As System.Windows.Forms.Label
    Friend WithEvents lbl21cnbdose As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbmedicine As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtime As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbdays As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpaidfee As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnameofrelation As System.Windows.Forms.Label
    Friend WithEvents lbl21txtentryno As System.Windows.Forms.Label

    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents txtremarks1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbl21txtremarks1 As System.Windows.Forms.Label
End Class
