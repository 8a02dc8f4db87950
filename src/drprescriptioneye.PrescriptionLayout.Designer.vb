<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class drprescriptioneye
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgender = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtheight = New System.Windows.Forms.TextBox()
        Me.lbl21txtheight = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtweight = New System.Windows.Forms.TextBox()
        Me.lbl21txtweight = New System.Windows.Forms.Label()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtmob1 = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrefby = New System.Windows.Forms.Label()
        Me.DATETIMEPIKERreg = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DATETIMEPIKERreg = New System.Windows.Forms.Label()
        Me.RadioButton3med = New System.Windows.Forms.RadioButton()
        Me.txtpg = New System.Windows.Forms.TextBox()
        Me.lbl21txtpg = New System.Windows.Forms.Label()
        Me.txtgh = New System.Windows.Forms.TextBox()
        Me.lbl21txtgh = New System.Windows.Forms.Label()
        Me.txtvaleright = New System.Windows.Forms.TextBox()
        Me.lbl21txtvaleright = New System.Windows.Forms.Label()
        Me.txtvareleft = New System.Windows.Forms.TextBox()
        Me.lbl21txtvareleft = New System.Windows.Forms.Label()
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
        Me.lbl21txtentryno = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.txttestname = New System.Windows.Forms.TextBox()
        Me.lbl21txttestname = New System.Windows.Forms.Label()
        Me.txtho = New System.Windows.Forms.TextBox()
        Me.lbl21txtho = New System.Windows.Forms.Label()
        Me.txtco = New System.Windows.Forms.TextBox()
        Me.lbl21txtco = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1 = New System.Windows.Forms.Label()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregno = New System.Windows.Forms.Label()
        Me.txtnameofrelation = New System.Windows.Forms.TextBox()
        Me.lbl21txtnameofrelation = New System.Windows.Forms.Label()
        Me.btnsaveold = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DataGridView1diagnocis = New System.Windows.Forms.DataGridView()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.btnsavenew = New System.Windows.Forms.Button()
        Me.txtpaidfee = New System.Windows.Forms.TextBox()
        Me.lbl21txtpaidfee = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.cnbdose = New System.Windows.Forms.ComboBox()
        Me.lbl21cnbdose = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.cmbmedicine = New System.Windows.Forms.TextBox()
        Me.lbl21cmbmedicine = New System.Windows.Forms.Label()
        Me.cmbtime = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtime = New System.Windows.Forms.Label()
        Me.cmbdays = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbdays = New System.Windows.Forms.Label()
        Me.RadioButton2test = New System.Windows.Forms.RadioButton()
        Me.RadioButton1reg = New System.Windows.Forms.RadioButton()
        Me.regno = New System.Windows.Forms.Label()
        Me.cmbtitle = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtitle = New System.Windows.Forms.Label()
        Me.txtprbpm = New System.Windows.Forms.TextBox()
        Me.lbl21txtprbpm = New System.Windows.Forms.Label()
        Me.txtspo2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtspo2 = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.lbl21txtage = New System.Windows.Forms.Label()
        Me.txtcity = New System.Windows.Forms.ComboBox()
        Me.lbl21txtcity = New System.Windows.Forms.Label()
        Me.txtmob2 = New System.Windows.Forms.ComboBox()
        Me.lbl21txtmob2 = New System.Windows.Forms.Label()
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
        Me.lbl21cmbcatogryofpatient = New System.Windows.Forms.Label()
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
        'lbl21cmbgender
        '
        Me.lbl21cmbgender.AutoSize = True
        Me.lbl21cmbgender.Location = New System.Drawing.Point(10, 9)
        Me.lbl21cmbgender.Name = "lbl21cmbgender"
        Me.lbl21cmbgender.Text = "Sex"
        '
        'cmbgender
        '
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Location = New System.Drawing.Point(10, 23)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(160, 21)
        Me.cmbgender.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(180, 23)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Edit Prescription"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 23)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "New Prescription"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lbl21txtheight
        '
        Me.lbl21txtheight.AutoSize = True
        Me.lbl21txtheight.Location = New System.Drawing.Point(520, 9)
        Me.lbl21txtheight.Name = "lbl21txtheight"
        Me.lbl21txtheight.Text = "Height"
        '
        'txtheight
        '
        Me.txtheight.Location = New System.Drawing.Point(520, 23)
        Me.txtheight.Name = "txtheight"
        Me.txtheight.Size = New System.Drawing.Size(160, 20)
        Me.txtheight.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(10, 378)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.Text = "Search Patient"
        '
        'lbl21txtweight
        '
        Me.lbl21txtweight.AutoSize = True
        Me.lbl21txtweight.Location = New System.Drawing.Point(690, 9)
        Me.lbl21txtweight.Name = "lbl21txtweight"
        Me.lbl21txtweight.Text = "Weight"
        '
        'txtweight
        '
        Me.txtweight.Location = New System.Drawing.Point(690, 23)
        Me.txtweight.Name = "txtweight"
        Me.txtweight.Size = New System.Drawing.Size(160, 20)
        Me.txtweight.TabIndex = 5
        '
        'lbl21txtmob1
        '
        Me.lbl21txtmob1.AutoSize = True
        Me.lbl21txtmob1.Location = New System.Drawing.Point(860, 9)
        Me.lbl21txtmob1.Name = "lbl21txtmob1"
        Me.lbl21txtmob1.Text = "Mobile"
        '
        'txtmob1
        '
        Me.txtmob1.Location = New System.Drawing.Point(860, 23)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(160, 20)
        Me.txtmob1.TabIndex = 6
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(10, 54)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(10, 68)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress1.TabIndex = 7
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(180, 54)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(180, 68)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 20)
        Me.txtname.TabIndex = 8
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(350, 378)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.Text = "Prescription"
        '
        'lbl21cmbrefby
        '
        Me.lbl21cmbrefby.AutoSize = True
        Me.lbl21cmbrefby.Location = New System.Drawing.Point(350, 54)
        Me.lbl21cmbrefby.Name = "lbl21cmbrefby"
        Me.lbl21cmbrefby.Text = "Ref. By"
        '
        'cmbrefby
        '
        Me.cmbrefby.FormattingEnabled = True
        Me.cmbrefby.Location = New System.Drawing.Point(350, 68)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(160, 21)
        Me.cmbrefby.TabIndex = 10
        '
        'lbl21DATETIMEPIKERreg
        '
        Me.lbl21DATETIMEPIKERreg.AutoSize = True
        Me.lbl21DATETIMEPIKERreg.Location = New System.Drawing.Point(520, 54)
        Me.lbl21DATETIMEPIKERreg.Name = "lbl21DATETIMEPIKERreg"
        Me.lbl21DATETIMEPIKERreg.Text = "Visit Date"
        '
        'DATETIMEPIKERreg
        '
        Me.DATETIMEPIKERreg.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKERreg.Location = New System.Drawing.Point(520, 68)
        Me.DATETIMEPIKERreg.Name = "DATETIMEPIKERreg"
        Me.DATETIMEPIKERreg.Size = New System.Drawing.Size(160, 20)
        Me.DATETIMEPIKERreg.TabIndex = 11
        '
        'RadioButton3med
        '
        Me.RadioButton3med.Location = New System.Drawing.Point(690, 68)
        Me.RadioButton3med.Name = "RadioButton3med"
        Me.RadioButton3med.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton3med.TabIndex = 12
        Me.RadioButton3med.Text = "Medicines"
        Me.RadioButton3med.UseVisualStyleBackColor = True
        '
        'lbl21txtpg
        '
        Me.lbl21txtpg.AutoSize = True
        Me.lbl21txtpg.Location = New System.Drawing.Point(860, 54)
        Me.lbl21txtpg.Name = "lbl21txtpg"
        Me.lbl21txtpg.Text = "PG (R / L)"
        '
        'txtpg
        '
        Me.txtpg.Location = New System.Drawing.Point(860, 68)
        Me.txtpg.Name = "txtpg"
        Me.txtpg.Size = New System.Drawing.Size(160, 20)
        Me.txtpg.TabIndex = 13
        '
        'lbl21txtgh
        '
        Me.lbl21txtgh.AutoSize = True
        Me.lbl21txtgh.Location = New System.Drawing.Point(10, 99)
        Me.lbl21txtgh.Name = "lbl21txtgh"
        Me.lbl21txtgh.Text = "X-Ray / ECG / USG"
        '
        'txtgh
        '
        Me.txtgh.Location = New System.Drawing.Point(10, 113)
        Me.txtgh.Name = "txtgh"
        Me.txtgh.Size = New System.Drawing.Size(160, 20)
        Me.txtgh.TabIndex = 14
        '
        'lbl21txtvaleright
        '
        Me.lbl21txtvaleright.AutoSize = True
        Me.lbl21txtvaleright.Location = New System.Drawing.Point(180, 99)
        Me.lbl21txtvaleright.Name = "lbl21txtvaleright"
        Me.lbl21txtvaleright.Text = "VA Right Eye"
        '
        'txtvaleright
        '
        Me.txtvaleright.Location = New System.Drawing.Point(180, 113)
        Me.txtvaleright.Name = "txtvaleright"
        Me.txtvaleright.Size = New System.Drawing.Size(160, 20)
        Me.txtvaleright.TabIndex = 15
        '
        'lbl21txtvareleft
        '
        Me.lbl21txtvareleft.AutoSize = True
        Me.lbl21txtvareleft.Location = New System.Drawing.Point(350, 99)
        Me.lbl21txtvareleft.Name = "lbl21txtvareleft"
        Me.lbl21txtvareleft.Text = "VA Left Eye"
        '
        'txtvareleft
        '
        Me.txtvareleft.Location = New System.Drawing.Point(350, 113)
        Me.txtvareleft.Name = "txtvareleft"
        Me.txtvareleft.Size = New System.Drawing.Size(160, 20)
        Me.txtvareleft.TabIndex = 16
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(690, 378)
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
        Me.DataGridView4.Location = New System.Drawing.Point(10, 478)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView4.TabIndex = 18
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.ColumnCount = 3
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Location = New System.Drawing.Point(520, 478)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView3.TabIndex = 19
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnCount = 3
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(10, 668)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView2.TabIndex = 20
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 3
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(520, 668)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 21
        '
        'DataGridView7
        '
        Me.DataGridView7.AllowUserToAddRows = False
        Me.DataGridView7.ColumnCount = 3
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.Location = New System.Drawing.Point(10, 858)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView7.TabIndex = 22
        '
        'DataGridView6
        '
        Me.DataGridView6.AllowUserToAddRows = False
        Me.DataGridView6.ColumnCount = 3
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Location = New System.Drawing.Point(520, 858)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView6.TabIndex = 23
        '
        'DataGridView9
        '
        Me.DataGridView9.AllowUserToAddRows = False
        Me.DataGridView9.ColumnCount = 3
        Me.DataGridView9.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView9.Location = New System.Drawing.Point(10, 1048)
        Me.DataGridView9.Name = "DataGridView9"
        Me.DataGridView9.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView9.TabIndex = 24
        '
        'DataGridView8
        '
        Me.DataGridView8.AllowUserToAddRows = False
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.Column1, Me.Column2, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.DataGridView8.Location = New System.Drawing.Point(520, 1048)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView8.TabIndex = 25
        '
        'lbl21txtentryno
        '
        Me.lbl21txtentryno.AutoSize = True
        Me.lbl21txtentryno.Location = New System.Drawing.Point(520, 99)
        Me.lbl21txtentryno.Name = "lbl21txtentryno"
        Me.lbl21txtentryno.Text = "Entry No"
        '
        'txtentryno
        '
        Me.txtentryno.FormattingEnabled = True
        Me.txtentryno.Location = New System.Drawing.Point(520, 113)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(160, 21)
        Me.txtentryno.TabIndex = 26
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(10, 1238)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox1.TabIndex = 27
        '
        'lbl21txttestname
        '
        Me.lbl21txttestname.AutoSize = True
        Me.lbl21txttestname.Location = New System.Drawing.Point(690, 99)
        Me.lbl21txttestname.Name = "lbl21txttestname"
        Me.lbl21txttestname.Text = "Test Name"
        '
        'txttestname
        '
        Me.txttestname.Location = New System.Drawing.Point(690, 113)
        Me.txttestname.Name = "txttestname"
        Me.txttestname.Size = New System.Drawing.Size(160, 20)
        Me.txttestname.TabIndex = 28
        '
        'lbl21txtho
        '
        Me.lbl21txtho.AutoSize = True
        Me.lbl21txtho.Location = New System.Drawing.Point(860, 99)
        Me.lbl21txtho.Name = "lbl21txtho"
        Me.lbl21txtho.Text = "Clinic Remarks"
        '
        'txtho
        '
        Me.txtho.Location = New System.Drawing.Point(860, 113)
        Me.txtho.Name = "txtho"
        Me.txtho.Size = New System.Drawing.Size(160, 20)
        Me.txtho.TabIndex = 29
        '
        'lbl21txtco
        '
        Me.lbl21txtco.AutoSize = True
        Me.lbl21txtco.Location = New System.Drawing.Point(10, 144)
        Me.lbl21txtco.Name = "lbl21txtco"
        Me.lbl21txtco.Text = "Doctor Remarks"
        '
        'txtco
        '
        Me.txtco.Location = New System.Drawing.Point(10, 158)
        Me.txtco.Name = "txtco"
        Me.txtco.Size = New System.Drawing.Size(160, 20)
        Me.txtco.TabIndex = 30
        '
        'lbl21DateTimePicker1
        '
        Me.lbl21DateTimePicker1.AutoSize = True
        Me.lbl21DateTimePicker1.Location = New System.Drawing.Point(180, 144)
        Me.lbl21DateTimePicker1.Name = "lbl21DateTimePicker1"
        Me.lbl21DateTimePicker1.Text = "Medicine Date"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(180, 158)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1.TabIndex = 31
        '
        'lbl21txtregno
        '
        Me.lbl21txtregno.AutoSize = True
        Me.lbl21txtregno.Location = New System.Drawing.Point(350, 144)
        Me.lbl21txtregno.Name = "lbl21txtregno"
        Me.lbl21txtregno.Text = "Reg No"
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(350, 158)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 32
        '
        'lbl21txtnameofrelation
        '
        Me.lbl21txtnameofrelation.AutoSize = True
        Me.lbl21txtnameofrelation.Location = New System.Drawing.Point(520, 144)
        Me.lbl21txtnameofrelation.Name = "lbl21txtnameofrelation"
        Me.lbl21txtnameofrelation.Text = "Relative Name"
        '
        'txtnameofrelation
        '
        Me.txtnameofrelation.Location = New System.Drawing.Point(520, 158)
        Me.txtnameofrelation.Name = "txtnameofrelation"
        Me.txtnameofrelation.Size = New System.Drawing.Size(160, 20)
        Me.txtnameofrelation.TabIndex = 33
        '
        'btnsaveold
        '
        Me.btnsaveold.Location = New System.Drawing.Point(690, 158)
        Me.btnsaveold.Name = "btnsaveold"
        Me.btnsaveold.Size = New System.Drawing.Size(160, 25)
        Me.btnsaveold.TabIndex = 34
        Me.btnsaveold.Text = "Save (Old Patient)"
        Me.btnsaveold.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(860, 158)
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
        Me.DataGridView1diagnocis.Location = New System.Drawing.Point(350, 1238)
        Me.DataGridView1diagnocis.Name = "DataGridView1diagnocis"
        Me.DataGridView1diagnocis.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1diagnocis.TabIndex = 36
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(10, 203)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 37
        Me.Button5.Text = "Delete Prescription"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'btnsavenew
        '
        Me.btnsavenew.Location = New System.Drawing.Point(180, 203)
        Me.btnsavenew.Name = "btnsavenew"
        Me.btnsavenew.Size = New System.Drawing.Size(160, 25)
        Me.btnsavenew.TabIndex = 38
        Me.btnsavenew.Text = "Save (New Patient)"
        Me.btnsavenew.UseVisualStyleBackColor = True
        '
        'lbl21txtpaidfee
        '
        Me.lbl21txtpaidfee.AutoSize = True
        Me.lbl21txtpaidfee.Location = New System.Drawing.Point(350, 189)
        Me.lbl21txtpaidfee.Name = "lbl21txtpaidfee"
        Me.lbl21txtpaidfee.Text = "Paid Fee"
        '
        'txtpaidfee
        '
        Me.txtpaidfee.Location = New System.Drawing.Point(350, 203)
        Me.txtpaidfee.Name = "txtpaidfee"
        Me.txtpaidfee.Size = New System.Drawing.Size(160, 20)
        Me.txtpaidfee.TabIndex = 39
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(520, 203)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 40
        Me.Button6.Text = "Update and Print"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'lbl21cnbdose
        '
        Me.lbl21cnbdose.AutoSize = True
        Me.lbl21cnbdose.Location = New System.Drawing.Point(690, 189)
        Me.lbl21cnbdose.Name = "lbl21cnbdose"
        Me.lbl21cnbdose.Text = "Dose"
        '
        'cnbdose
        '
        Me.cnbdose.FormattingEnabled = True
        Me.cnbdose.Location = New System.Drawing.Point(690, 203)
        Me.cnbdose.Name = "cnbdose"
        Me.cnbdose.Size = New System.Drawing.Size(160, 21)
        Me.cnbdose.TabIndex = 41
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(860, 203)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 42
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'lbl21cmbmedicine
        '
        Me.lbl21cmbmedicine.AutoSize = True
        Me.lbl21cmbmedicine.Location = New System.Drawing.Point(10, 234)
        Me.lbl21cmbmedicine.Name = "lbl21cmbmedicine"
        Me.lbl21cmbmedicine.Text = "Medicine"
        '
        'cmbmedicine
        '
        Me.cmbmedicine.Location = New System.Drawing.Point(10, 248)
        Me.cmbmedicine.Name = "cmbmedicine"
        Me.cmbmedicine.Size = New System.Drawing.Size(160, 20)
        Me.cmbmedicine.TabIndex = 43
        '
        'lbl21cmbtime
        '
        Me.lbl21cmbtime.AutoSize = True
        Me.lbl21cmbtime.Location = New System.Drawing.Point(180, 234)
        Me.lbl21cmbtime.Name = "lbl21cmbtime"
        Me.lbl21cmbtime.Text = "Time"
        '
        'cmbtime
        '
        Me.cmbtime.FormattingEnabled = True
        Me.cmbtime.Location = New System.Drawing.Point(180, 248)
        Me.cmbtime.Name = "cmbtime"
        Me.cmbtime.Size = New System.Drawing.Size(160, 21)
        Me.cmbtime.TabIndex = 44
        '
        'lbl21cmbdays
        '
        Me.lbl21cmbdays.AutoSize = True
        Me.lbl21cmbdays.Location = New System.Drawing.Point(350, 234)
        Me.lbl21cmbdays.Name = "lbl21cmbdays"
        Me.lbl21cmbdays.Text = "Days"
        '
        'cmbdays
        '
        Me.cmbdays.FormattingEnabled = True
        Me.cmbdays.Location = New System.Drawing.Point(350, 248)
        Me.cmbdays.Name = "cmbdays"
        Me.cmbdays.Size = New System.Drawing.Size(160, 21)
        Me.cmbdays.TabIndex = 45
        '
        'RadioButton2test
        '
        Me.RadioButton2test.Location = New System.Drawing.Point(520, 248)
        Me.RadioButton2test.Name = "RadioButton2test"
        Me.RadioButton2test.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton2test.TabIndex = 46
        Me.RadioButton2test.Text = "Tests"
        Me.RadioButton2test.UseVisualStyleBackColor = True
        '
        'RadioButton1reg
        '
        Me.RadioButton1reg.Location = New System.Drawing.Point(690, 248)
        Me.RadioButton1reg.Name = "RadioButton1reg"
        Me.RadioButton1reg.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton1reg.TabIndex = 47
        Me.RadioButton1reg.Text = "Registration"
        Me.RadioButton1reg.UseVisualStyleBackColor = True
        '
        'regno
        '
        Me.regno.Location = New System.Drawing.Point(860, 248)
        Me.regno.Name = "regno"
        Me.regno.Size = New System.Drawing.Size(160, 20)
        Me.regno.TabIndex = 48
        Me.regno.Text = "Reg No."
        '
        'lbl21cmbtitle
        '
        Me.lbl21cmbtitle.AutoSize = True
        Me.lbl21cmbtitle.Location = New System.Drawing.Point(10, 279)
        Me.lbl21cmbtitle.Name = "lbl21cmbtitle"
        Me.lbl21cmbtitle.Text = "Title"
        '
        'cmbtitle
        '
        Me.cmbtitle.FormattingEnabled = True
        Me.cmbtitle.Location = New System.Drawing.Point(10, 293)
        Me.cmbtitle.Name = "cmbtitle"
        Me.cmbtitle.Size = New System.Drawing.Size(160, 21)
        Me.cmbtitle.TabIndex = 49
        '
        'lbl21txtprbpm
        '
        Me.lbl21txtprbpm.AutoSize = True
        Me.lbl21txtprbpm.Location = New System.Drawing.Point(180, 279)
        Me.lbl21txtprbpm.Name = "lbl21txtprbpm"
        Me.lbl21txtprbpm.Text = "Prbpm"
        '
        'txtprbpm
        '
        Me.txtprbpm.Location = New System.Drawing.Point(180, 293)
        Me.txtprbpm.Name = "txtprbpm"
        Me.txtprbpm.Size = New System.Drawing.Size(160, 20)
        Me.txtprbpm.TabIndex = 50
        '
        'lbl21txtspo2
        '
        Me.lbl21txtspo2.AutoSize = True
        Me.lbl21txtspo2.Location = New System.Drawing.Point(350, 279)
        Me.lbl21txtspo2.Name = "lbl21txtspo2"
        Me.lbl21txtspo2.Text = "Spo2"
        '
        'txtspo2
        '
        Me.txtspo2.Location = New System.Drawing.Point(350, 293)
        Me.txtspo2.Name = "txtspo2"
        Me.txtspo2.Size = New System.Drawing.Size(160, 20)
        Me.txtspo2.TabIndex = 51
        '
        'lbl21txtage
        '
        Me.lbl21txtage.AutoSize = True
        Me.lbl21txtage.Location = New System.Drawing.Point(520, 279)
        Me.lbl21txtage.Name = "lbl21txtage"
        Me.lbl21txtage.Text = "Age"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(520, 293)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 52
        '
        'lbl21txtcity
        '
        Me.lbl21txtcity.AutoSize = True
        Me.lbl21txtcity.Location = New System.Drawing.Point(690, 279)
        Me.lbl21txtcity.Name = "lbl21txtcity"
        Me.lbl21txtcity.Text = "City"
        '
        'txtcity
        '
        Me.txtcity.FormattingEnabled = True
        Me.txtcity.Location = New System.Drawing.Point(690, 293)
        Me.txtcity.Name = "txtcity"
        Me.txtcity.Size = New System.Drawing.Size(160, 21)
        Me.txtcity.TabIndex = 53
        '
        'lbl21txtmob2
        '
        Me.lbl21txtmob2.AutoSize = True
        Me.lbl21txtmob2.Location = New System.Drawing.Point(860, 279)
        Me.lbl21txtmob2.Name = "lbl21txtmob2"
        Me.lbl21txtmob2.Text = "Mobile 2"
        '
        'txtmob2
        '
        Me.txtmob2.FormattingEnabled = True
        Me.txtmob2.Location = New System.Drawing.Point(860, 293)
        Me.txtmob2.Name = "txtmob2"
        Me.txtmob2.Size = New System.Drawing.Size(160, 21)
        Me.txtmob2.TabIndex = 54
        '
        'DataGridView5
        '
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Location = New System.Drawing.Point(10, 1428)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView5.TabIndex = 55
        '
        'DataGridView10
        '
        Me.DataGridView10.AllowUserToAddRows = False
        Me.DataGridView10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView10.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column16, Me.Column17, Me.Column18})
        Me.DataGridView10.Location = New System.Drawing.Point(520, 1428)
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
        'lbl21cmbcatogryofpatient
        '
        Me.lbl21cmbcatogryofpatient.AutoSize = True
        Me.lbl21cmbcatogryofpatient.Location = New System.Drawing.Point(10, 324)
        Me.lbl21cmbcatogryofpatient.Name = "lbl21cmbcatogryofpatient"
        Me.lbl21cmbcatogryofpatient.Text = "Patient Category"
        '
        'cmbcatogryofpatient
        '
        Me.cmbcatogryofpatient.FormattingEnabled = True
        Me.cmbcatogryofpatient.Location = New System.Drawing.Point(10, 338)
        Me.cmbcatogryofpatient.Name = "cmbcatogryofpatient"
        Me.cmbcatogryofpatient.Size = New System.Drawing.Size(160, 21)
        Me.cmbcatogryofpatient.TabIndex = 57
        '
        'drprescriptioneye
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 820)
        Me.Controls.Add(Me.cmbcatogryofpatient)
        Me.Controls.Add(Me.lbl21cmbcatogryofpatient)
        Me.Controls.Add(Me.DataGridView10)
        Me.Controls.Add(Me.DataGridView5)
        Me.Controls.Add(Me.txtmob2)
        Me.Controls.Add(Me.lbl21txtmob2)
        Me.Controls.Add(Me.txtcity)
        Me.Controls.Add(Me.lbl21txtcity)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.lbl21txtage)
        Me.Controls.Add(Me.txtspo2)
        Me.Controls.Add(Me.lbl21txtspo2)
        Me.Controls.Add(Me.txtprbpm)
        Me.Controls.Add(Me.lbl21txtprbpm)
        Me.Controls.Add(Me.cmbtitle)
        Me.Controls.Add(Me.lbl21cmbtitle)
        Me.Controls.Add(Me.regno)
        Me.Controls.Add(Me.RadioButton1reg)
        Me.Controls.Add(Me.RadioButton2test)
        Me.Controls.Add(Me.cmbdays)
        Me.Controls.Add(Me.lbl21cmbdays)
        Me.Controls.Add(Me.cmbtime)
        Me.Controls.Add(Me.lbl21cmbtime)
        Me.Controls.Add(Me.cmbmedicine)
        Me.Controls.Add(Me.lbl21cmbmedicine)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.cnbdose)
        Me.Controls.Add(Me.lbl21cnbdose)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.txtpaidfee)
        Me.Controls.Add(Me.lbl21txtpaidfee)
        Me.Controls.Add(Me.btnsavenew)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.DataGridView1diagnocis)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.btnsaveold)
        Me.Controls.Add(Me.txtnameofrelation)
        Me.Controls.Add(Me.lbl21txtnameofrelation)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.lbl21txtregno)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.lbl21DateTimePicker1)
        Me.Controls.Add(Me.txtco)
        Me.Controls.Add(Me.lbl21txtco)
        Me.Controls.Add(Me.txtho)
        Me.Controls.Add(Me.lbl21txtho)
        Me.Controls.Add(Me.txttestname)
        Me.Controls.Add(Me.lbl21txttestname)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.lbl21txtentryno)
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
        Me.Controls.Add(Me.lbl21txtvareleft)
        Me.Controls.Add(Me.txtvaleright)
        Me.Controls.Add(Me.lbl21txtvaleright)
        Me.Controls.Add(Me.txtgh)
        Me.Controls.Add(Me.lbl21txtgh)
        Me.Controls.Add(Me.txtpg)
        Me.Controls.Add(Me.lbl21txtpg)
        Me.Controls.Add(Me.RadioButton3med)
        Me.Controls.Add(Me.DATETIMEPIKERreg)
        Me.Controls.Add(Me.lbl21DATETIMEPIKERreg)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.lbl21cmbrefby)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.txtmob1)
        Me.Controls.Add(Me.lbl21txtmob1)
        Me.Controls.Add(Me.txtweight)
        Me.Controls.Add(Me.lbl21txtweight)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtheight)
        Me.Controls.Add(Me.lbl21txtheight)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.cmbgender)
        Me.Controls.Add(Me.lbl21cmbgender)
        Me.Name = "drprescriptioneye"
        Me.Text = "Eye Prescription"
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
    Friend WithEvents lbl21cmbgender As System.Windows.Forms.Label
    Friend WithEvents lbl21txtheight As System.Windows.Forms.Label
    Friend WithEvents lbl21txtweight As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmob1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrefby As System.Windows.Forms.Label
    Friend WithEvents lbl21DATETIMEPIKERreg As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpg As System.Windows.Forms.Label
    Friend WithEvents lbl21txtgh As System.Windows.Forms.Label
    Friend WithEvents lbl21txtvaleright As System.Windows.Forms.Label
    Friend WithEvents lbl21txtvareleft As System.Windows.Forms.Label
    Friend WithEvents lbl21txtentryno As System.Windows.Forms.Label
    Friend WithEvents lbl21txttestname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtho As System.Windows.Forms.Label
    Friend WithEvents lbl21txtco As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnameofrelation As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpaidfee As System.Windows.Forms.Label
    Friend WithEvents lbl21cnbdose As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbmedicine As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtime As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbdays As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtitle As System.Windows.Forms.Label
    Friend WithEvents lbl21txtprbpm As System.Windows.Forms.Label
    Friend WithEvents lbl21txtspo2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtage As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcity As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmob2 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbcatogryofpatient As System.Windows.Forms.Label
End Class
