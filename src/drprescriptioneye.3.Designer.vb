<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class drprescriptioneye
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtheight = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtweight = New System.Windows.Forms.TextBox()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.RadioButton3med = New System.Windows.Forms.RadioButton()
        Me.txtpg = New System.Windows.Forms.TextBox()
        Me.txtgh = New System.Windows.Forms.TextBox()
        Me.txtvaleright = New System.Windows.Forms.TextBox()
        Me.txtvareleft = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView7 = New System.Windows.Forms.DataGridView()
        Me.DataGridView6 = New System.Windows.Forms.DataGridView()
        Me.DataGridView9 = New System.Windows.Forms.DataGridView()
        Me.DataGridView8 = New System.Windows.Forms.DataGridView()
        Me.txtentryno = New System.Windows.Forms.ComboBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.txttestname = New System.Windows.Forms.TextBox()
        Me.txtho = New System.Windows.Forms.TextBox()
        Me.txtco = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.txtnameofrelation = New System.Windows.Forms.TextBox()
        Me.btnsaveold = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DataGridView1diagnocis = New System.Windows.Forms.DataGridView()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.btnsavenew = New System.Windows.Forms.Button()
        Me.txtpaidfee = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.cnbdose = New System.Windows.Forms.ComboBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.cmbmedicine = New System.Windows.Forms.TextBox()
        Me.cmbtime = New System.Windows.Forms.ComboBox()
        Me.cmbdays = New System.Windows.Forms.ComboBox()
        Me.RadioButton2test = New System.Windows.Forms.RadioButton()
        Me.RadioButton1reg = New System.Windows.Forms.RadioButton()
        Me.regno = New System.Windows.Forms.Label()
        Me.cmbtitle = New System.Windows.Forms.ComboBox()
        Me.txtprbpm = New System.Windows.Forms.TextBox()
        Me.txtspo2 = New System.Windows.Forms.TextBox()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.txtcity = New System.Windows.Forms.ComboBox()
        Me.txtmob2 = New System.Windows.Forms.ComboBox()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.DataGridView10 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmbcatogryofpatient = New System.Windows.Forms.ComboBox()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1diagnocis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbgender
        '
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Location = New System.Drawing.Point(10, 8)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(160, 21)
        Me.cmbgender.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(180, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Edit Prescription"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "New Prescription"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtheight
        '
        Me.txtheight.Location = New System.Drawing.Point(520, 8)
        Me.txtheight.Name = "txtheight"
        Me.txtheight.Size = New System.Drawing.Size(160, 20)
        Me.txtheight.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(10, 258)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.Text = "GroupBox2"
        '
        'txtweight
        '
        Me.txtweight.Location = New System.Drawing.Point(690, 8)
        Me.txtweight.Name = "txtweight"
        Me.txtweight.Size = New System.Drawing.Size(160, 20)
        Me.txtweight.TabIndex = 5
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(860, 8)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(160, 20)
        Me.txtmob1.TabIndex = 6
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(10, 38)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress1.TabIndex = 7
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(180, 38)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 20)
        Me.txtname.TabIndex = 8
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(350, 258)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.Text = "Prescription"
        '
        'cmbrefby
        '
        Me.cmbrefby.FormattingEnabled = True
        Me.cmbrefby.Location = New System.Drawing.Point(350, 38)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(160, 21)
        Me.cmbrefby.TabIndex = 10
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(520, 38)
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(160, 20)
        Me.DATETIMEPIKERreg.TabIndex = 11
        '
        'RadioButton3med
        '
        Me.RadioButton3med.Location = New System.Drawing.Point(690, 38)
        Me.RadioButton3med.Name = "RadioButton3med"
        Me.RadioButton3med.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton3med.TabIndex = 12
        Me.RadioButton3med.Text = "Medicines"
        Me.RadioButton3med.UseVisualStyleBackColor = True
        '
        'txtpg
        '
        Me.txtpg.Location = New System.Drawing.Point(860, 38)
        Me.txtpg.Name = "txtpg"
        Me.txtpg.Size = New System.Drawing.Size(160, 20)
        Me.txtpg.TabIndex = 13
        '
        'txtgh
        '
        Me.txtgh.Location = New System.Drawing.Point(10, 68)
        Me.txtgh.Name = "txtgh"
        Me.txtgh.Size = New System.Drawing.Size(160, 20)
        Me.txtgh.TabIndex = 14
        '
        'txtvaleright
        '
        Me.txtvaleright.Location = New System.Drawing.Point(180, 68)
        Me.txtvaleright.Name = "txtvaleright"
        Me.txtvaleright.Size = New System.Drawing.Size(160, 20)
        Me.txtvaleright.TabIndex = 15
        '
        'txtvareleft
        '
        Me.txtvareleft.Location = New System.Drawing.Point(350, 68)
        Me.txtvareleft.Name = "txtvareleft"
        Me.txtvareleft.Size = New System.Drawing.Size(160, 20)
        Me.txtvareleft.TabIndex = 16
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(690, 258)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox7.TabIndex = 17
        Me.GroupBox7.Text = "Search Saved Prescription"
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.ColumnCount = 5
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Location = New System.Drawing.Point(10, 358)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView4.TabIndex = 18
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.ColumnCount = 3
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Location = New System.Drawing.Point(520, 358)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView3.TabIndex = 19
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnCount = 3
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(10, 548)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView2.TabIndex = 20
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 3
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(520, 548)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 21
        '
        'DataGridView7
        '
        Me.DataGridView7.AllowUserToAddRows = False
        Me.DataGridView7.ColumnCount = 3
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.Location = New System.Drawing.Point(10, 738)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView7.TabIndex = 22
        '
        'DataGridView6
        '
        Me.DataGridView6.AllowUserToAddRows = False
        Me.DataGridView6.ColumnCount = 3
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Location = New System.Drawing.Point(520, 738)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView6.TabIndex = 23
        '
        'DataGridView9
        '
        Me.DataGridView9.AllowUserToAddRows = False
        Me.DataGridView9.ColumnCount = 3
        Me.DataGridView9.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView9.Location = New System.Drawing.Point(10, 928)
        Me.DataGridView9.Name = "DataGridView9"
        Me.DataGridView9.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView9.TabIndex = 24
        '
        'DataGridView8
        '
        Me.DataGridView8.AllowUserToAddRows = False
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.Column1, Me.Column2, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.DataGridView8.Location = New System.Drawing.Point(520, 928)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView8.TabIndex = 25
        '
        'txtentryno
        '
        Me.txtentryno.FormattingEnabled = True
        Me.txtentryno.Location = New System.Drawing.Point(520, 68)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(160, 21)
        Me.txtentryno.TabIndex = 26
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(10, 1118)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox1.TabIndex = 27
        '
        'txttestname
        '
        Me.txttestname.Location = New System.Drawing.Point(690, 68)
        Me.txttestname.Name = "txttestname"
        Me.txttestname.Size = New System.Drawing.Size(160, 20)
        Me.txttestname.TabIndex = 28
        '
        'txtho
        '
        Me.txtho.Location = New System.Drawing.Point(860, 68)
        Me.txtho.Name = "txtho"
        Me.txtho.Size = New System.Drawing.Size(160, 20)
        Me.txtho.TabIndex = 29
        '
        'txtco
        '
        Me.txtco.Location = New System.Drawing.Point(10, 98)
        Me.txtco.Name = "txtco"
        Me.txtco.Size = New System.Drawing.Size(160, 20)
        Me.txtco.TabIndex = 30
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(180, 98)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1.TabIndex = 31
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(350, 98)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 32
        '
        'txtnameofrelation
        '
        Me.txtnameofrelation.Location = New System.Drawing.Point(520, 98)
        Me.txtnameofrelation.Name = "txtnameofrelation"
        Me.txtnameofrelation.Size = New System.Drawing.Size(160, 20)
        Me.txtnameofrelation.TabIndex = 33
        '
        'btnsaveold
        '
        Me.btnsaveold.Location = New System.Drawing.Point(690, 98)
        Me.btnsaveold.Name = "btnsaveold"
        Me.btnsaveold.Size = New System.Drawing.Size(160, 25)
        Me.btnsaveold.TabIndex = 34
        Me.btnsaveold.Text = "Saveold"
        Me.btnsaveold.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(860, 98)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 35
        Me.Button3.Text = "Add Medicine"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'DataGridView1diagnocis
        '
        Me.DataGridView1diagnocis.AllowUserToAddRows = False
        Me.DataGridView1diagnocis.ColumnCount = 5
        Me.DataGridView1diagnocis.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1diagnocis.Location = New System.Drawing.Point(350, 1118)
        Me.DataGridView1diagnocis.Name = "DataGridView1diagnocis"
        Me.DataGridView1diagnocis.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1diagnocis.TabIndex = 36
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(10, 128)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 37
        Me.Button5.Text = "Delete Prescription"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'btnsavenew
        '
        Me.btnsavenew.Location = New System.Drawing.Point(180, 128)
        Me.btnsavenew.Name = "btnsavenew"
        Me.btnsavenew.Size = New System.Drawing.Size(160, 25)
        Me.btnsavenew.TabIndex = 38
        Me.btnsavenew.Text = "Savenew"
        Me.btnsavenew.UseVisualStyleBackColor = True
        '
        'txtpaidfee
        '
        Me.txtpaidfee.Location = New System.Drawing.Point(350, 128)
        Me.txtpaidfee.Name = "txtpaidfee"
        Me.txtpaidfee.Size = New System.Drawing.Size(160, 20)
        Me.txtpaidfee.TabIndex = 39
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(520, 128)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 40
        Me.Button6.Text = "Update and Print"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'cnbdose
        '
        Me.cnbdose.FormattingEnabled = True
        Me.cnbdose.Location = New System.Drawing.Point(690, 128)
        Me.cnbdose.Name = "cnbdose"
        Me.cnbdose.Size = New System.Drawing.Size(160, 21)
        Me.cnbdose.TabIndex = 41
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(860, 128)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 42
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'cmbmedicine
        '
        Me.cmbmedicine.Location = New System.Drawing.Point(10, 158)
        Me.cmbmedicine.Name = "cmbmedicine"
        Me.cmbmedicine.Size = New System.Drawing.Size(160, 20)
        Me.cmbmedicine.TabIndex = 43
        '
        'cmbtime
        '
        Me.cmbtime.FormattingEnabled = True
        Me.cmbtime.Location = New System.Drawing.Point(180, 158)
        Me.cmbtime.Name = "cmbtime"
        Me.cmbtime.Size = New System.Drawing.Size(160, 21)
        Me.cmbtime.TabIndex = 44
        '
        'cmbdays
        '
        Me.cmbdays.FormattingEnabled = True
        Me.cmbdays.Location = New System.Drawing.Point(350, 158)
        Me.cmbdays.Name = "cmbdays"
        Me.cmbdays.Size = New System.Drawing.Size(160, 21)
        Me.cmbdays.TabIndex = 45
        '
        'RadioButton2test
        '
        Me.RadioButton2test.Location = New System.Drawing.Point(520, 158)
        Me.RadioButton2test.Name = "RadioButton2test"
        Me.RadioButton2test.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton2test.TabIndex = 46
        Me.RadioButton2test.Text = "Tests"
        Me.RadioButton2test.UseVisualStyleBackColor = True
        '
        'RadioButton1reg
        '
        Me.RadioButton1reg.Location = New System.Drawing.Point(690, 158)
        Me.RadioButton1reg.Name = "RadioButton1reg"
        Me.RadioButton1reg.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton1reg.TabIndex = 47
        Me.RadioButton1reg.Text = "Registration"
        Me.RadioButton1reg.UseVisualStyleBackColor = True
        '
        'regno
        '
        Me.regno.Location = New System.Drawing.Point(860, 158)
        Me.regno.Name = "regno"
        Me.regno.Size = New System.Drawing.Size(160, 20)
        Me.regno.TabIndex = 48
        Me.regno.Text = "regno"
        '
        'cmbtitle
        '
        Me.cmbtitle.FormattingEnabled = True
        Me.cmbtitle.Location = New System.Drawing.Point(10, 188)
        Me.cmbtitle.Name = "cmbtitle"
        Me.cmbtitle.Size = New System.Drawing.Size(160, 21)
        Me.cmbtitle.TabIndex = 49
        '
        'txtprbpm
        '
        Me.txtprbpm.Location = New System.Drawing.Point(180, 188)
        Me.txtprbpm.Name = "txtprbpm"
        Me.txtprbpm.Size = New System.Drawing.Size(160, 20)
        Me.txtprbpm.TabIndex = 50
        '
        'txtspo2
        '
        Me.txtspo2.Location = New System.Drawing.Point(350, 188)
        Me.txtspo2.Name = "txtspo2"
        Me.txtspo2.Size = New System.Drawing.Size(160, 20)
        Me.txtspo2.TabIndex = 51
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(520, 188)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 52
        '
        'txtcity
        '
        Me.txtcity.FormattingEnabled = True
        Me.txtcity.Location = New System.Drawing.Point(690, 188)
        Me.txtcity.Name = "txtcity"
        Me.txtcity.Size = New System.Drawing.Size(160, 21)
        Me.txtcity.TabIndex = 53
        '
        'txtmob2
        '
        Me.txtmob2.FormattingEnabled = True
        Me.txtmob2.Location = New System.Drawing.Point(860, 188)
        Me.txtmob2.Name = "txtmob2"
        Me.txtmob2.Size = New System.Drawing.Size(160, 21)
        Me.txtmob2.TabIndex = 54
        '
        'DataGridView5
        '
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Location = New System.Drawing.Point(10, 1308)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView5.TabIndex = 55
        '
        'DataGridView10
        '
        Me.DataGridView10.AllowUserToAddRows = False
        Me.DataGridView10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView10.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column16, Me.Column17, Me.Column18})
        Me.DataGridView10.Location = New System.Drawing.Point(520, 1308)
        Me.DataGridView10.Name = "DataGridView10"
        Me.DataGridView10.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView10.TabIndex = 56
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
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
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
        'cmbcatogryofpatient
        '
        Me.cmbcatogryofpatient.FormattingEnabled = True
        Me.cmbcatogryofpatient.Location = New System.Drawing.Point(10, 218)
        Me.cmbcatogryofpatient.Name = "cmbcatogryofpatient"
        Me.cmbcatogryofpatient.Size = New System.Drawing.Size(160, 21)
        Me.cmbcatogryofpatient.TabIndex = 57
        '
        'drprescriptioneye
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 700)
        Me.Controls.Add(Me.cmbcatogryofpatient)
        Me.Controls.Add(Me.DataGridView10)
        Me.Controls.Add(Me.DataGridView5)
        Me.Controls.Add(Me.txtmob2)
        Me.Controls.Add(Me.txtcity)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.txtspo2)
        Me.Controls.Add(Me.txtprbpm)
        Me.Controls.Add(Me.cmbtitle)
        Me.Controls.Add(Me.regno)
        Me.Controls.Add(Me.RadioButton1reg)
        Me.Controls.Add(Me.RadioButton2test)
        Me.Controls.Add(Me.cmbdays)
        Me.Controls.Add(Me.cmbtime)
        Me.Controls.Add(Me.cmbmedicine)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.cnbdose)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.txtpaidfee)
        Me.Controls.Add(Me.btnsavenew)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.DataGridView1diagnocis)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.btnsaveold)
        Me.Controls.Add(Me.txtnameofrelation)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.txtco)
        Me.Controls.Add(Me.txtho)
        Me.Controls.Add(Me.txttestname)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.DataGridView8)
        Me.Controls.Add(Me.DataGridView9)
        Me.Controls.Add(Me.DataGridView6)
        Me.Controls.Add(Me.DataGridView7)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.DataGridView4)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.txtvareleft)
        Me.Controls.Add(Me.txtvaleright)
        Me.Controls.Add(Me.txtgh)
        Me.Controls.Add(Me.txtpg)
        Me.Controls.Add(Me.RadioButton3med)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.txtmob1)
        Me.Controls.Add(Me.txtweight)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtheight)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.cmbgender)
        Me.Name = "drprescriptioneye"
        Me.Text = "drprescriptioneye"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1diagnocis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
