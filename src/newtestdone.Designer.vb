<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class newtestdone
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.datetimepicker1estbooking = New System.Windows.Forms.DateTimePicker()
        Me.lbl21datetimepicker1estbooking = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.cmbtestregnumber = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtestregnumber = New System.Windows.Forms.Label()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbrefby = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.lbl21txtage = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox1 = New System.Windows.Forms.Label()
        Me.txtadd2 = New System.Windows.Forms.TextBox()
        Me.lbl21txtadd2 = New System.Windows.Forms.Label()
        Me.txtadd1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtadd1 = New System.Windows.Forms.Label()
        Me.txtname1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtname1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.MaskedTextimetime = New System.Windows.Forms.DataGridView()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtmobileno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmobileno = New System.Windows.Forms.Label()
        Me.cmbtestname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtestname = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox1 = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.ComboBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.cmbregno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbregno = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15L = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label16L = New System.Windows.Forms.Label()
        Me.txttestsplreport = New System.Windows.Forms.ComboBox()
        Me.lbl21txttestsplreport = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox4 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmbparametername = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbparametername = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateTimePicker1report = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1report = New System.Windows.Forms.Label()
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmanualregno = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.txtpid = New System.Windows.Forms.TextBox()
        Me.lbl21txtpid = New System.Windows.Forms.Label()
        Me.btndone = New System.Windows.Forms.Button()
        Me.DataGridView1testlist = New System.Windows.Forms.DataGridView()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox7.SuspendLayout()
        CType(Me.MaskedTextimetime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1testlist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl21datetimepicker1estbooking
        '
        Me.lbl21datetimepicker1estbooking.AutoSize = True
        Me.lbl21datetimepicker1estbooking.Location = New System.Drawing.Point(10, 9)
        Me.lbl21datetimepicker1estbooking.Name = "lbl21datetimepicker1estbooking"
        Me.lbl21datetimepicker1estbooking.Text = "Date Report"
        '
        'datetimepicker1estbooking
        '
        Me.datetimepicker1estbooking.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimepicker1estbooking.Location = New System.Drawing.Point(10, 23)
        Me.datetimepicker1estbooking.Name = "datetimepicker1estbooking"
        Me.datetimepicker1estbooking.Size = New System.Drawing.Size(160, 20)
        Me.datetimepicker1estbooking.TabIndex = 0
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(180, 9)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(180, 23)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress1.TabIndex = 1
        '
        'lbl21cmbtestregnumber
        '
        Me.lbl21cmbtestregnumber.AutoSize = True
        Me.lbl21cmbtestregnumber.Location = New System.Drawing.Point(350, 9)
        Me.lbl21cmbtestregnumber.Name = "lbl21cmbtestregnumber"
        Me.lbl21cmbtestregnumber.Text = "Test Reg Number"
        '
        'cmbtestregnumber
        '
        Me.cmbtestregnumber.FormattingEnabled = True
        Me.cmbtestregnumber.Location = New System.Drawing.Point(350, 23)
        Me.cmbtestregnumber.Name = "cmbtestregnumber"
        Me.cmbtestregnumber.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestregnumber.TabIndex = 2
        '
        'lbl21cmbrefby
        '
        Me.lbl21cmbrefby.AutoSize = True
        Me.lbl21cmbrefby.Location = New System.Drawing.Point(520, 9)
        Me.lbl21cmbrefby.Name = "lbl21cmbrefby"
        Me.lbl21cmbrefby.Text = "Doctor Name"
        '
        'cmbrefby
        '
        Me.cmbrefby.FormattingEnabled = True
        Me.cmbrefby.Location = New System.Drawing.Point(520, 23)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(160, 21)
        Me.cmbrefby.TabIndex = 3
        '
        'lbl21txtage
        '
        Me.lbl21txtage.AutoSize = True
        Me.lbl21txtage.Location = New System.Drawing.Point(690, 9)
        Me.lbl21txtage.Name = "lbl21txtage"
        Me.lbl21txtage.Text = "Age"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(690, 23)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 4
        '
        'lbl21ComboBox1
        '
        Me.lbl21ComboBox1.AutoSize = True
        Me.lbl21ComboBox1.Location = New System.Drawing.Point(860, 9)
        Me.lbl21ComboBox1.Name = "lbl21ComboBox1"
        Me.lbl21ComboBox1.Text = "Sex"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(860, 23)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 5
        '
        'lbl21txtadd2
        '
        Me.lbl21txtadd2.AutoSize = True
        Me.lbl21txtadd2.Location = New System.Drawing.Point(10, 54)
        Me.lbl21txtadd2.Name = "lbl21txtadd2"
        Me.lbl21txtadd2.Text = "Lab Address 2"
        '
        'txtadd2
        '
        Me.txtadd2.Location = New System.Drawing.Point(10, 68)
        Me.txtadd2.Name = "txtadd2"
        Me.txtadd2.Size = New System.Drawing.Size(160, 20)
        Me.txtadd2.TabIndex = 6
        '
        'lbl21txtadd1
        '
        Me.lbl21txtadd1.AutoSize = True
        Me.lbl21txtadd1.Location = New System.Drawing.Point(180, 54)
        Me.lbl21txtadd1.Name = "lbl21txtadd1"
        Me.lbl21txtadd1.Text = "Lab Address 1"
        '
        'txtadd1
        '
        Me.txtadd1.Location = New System.Drawing.Point(180, 68)
        Me.txtadd1.Name = "txtadd1"
        Me.txtadd1.Size = New System.Drawing.Size(160, 20)
        Me.txtadd1.TabIndex = 7
        '
        'lbl21txtname1
        '
        Me.lbl21txtname1.AutoSize = True
        Me.lbl21txtname1.Location = New System.Drawing.Point(350, 54)
        Me.lbl21txtname1.Name = "lbl21txtname1"
        Me.lbl21txtname1.Text = "Lab Name"
        '
        'txtname1
        '
        Me.txtname1.Location = New System.Drawing.Point(350, 68)
        Me.txtname1.Name = "txtname1"
        Me.txtname1.Size = New System.Drawing.Size(160, 20)
        Me.txtname1.TabIndex = 8
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(520, 68)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Test List"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'MaskedTextimetime
        '
        Me.MaskedTextimetime.AllowUserToAddRows = False
        Me.MaskedTextimetime.ColumnCount = 9
        Me.MaskedTextimetime.Columns.Add(Me.Column7)
        Me.MaskedTextimetime.ColumnCount = 18
        Me.MaskedTextimetime.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MaskedTextimetime.Location = New System.Drawing.Point(10, 333)
        Me.MaskedTextimetime.Name = "MaskedTextimetime"
        Me.MaskedTextimetime.Size = New System.Drawing.Size(500, 180)
        Me.MaskedTextimetime.TabIndex = 10
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(690, 68)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Save and Print"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(860, 68)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Button1"
        Me.Button1.Visible = False
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lbl21txtmobileno
        '
        Me.lbl21txtmobileno.AutoSize = True
        Me.lbl21txtmobileno.Location = New System.Drawing.Point(10, 99)
        Me.lbl21txtmobileno.Name = "lbl21txtmobileno"
        Me.lbl21txtmobileno.Text = "Mobile No"
        '
        'txtmobileno
        '
        Me.txtmobileno.Location = New System.Drawing.Point(10, 113)
        Me.txtmobileno.Name = "txtmobileno"
        Me.txtmobileno.Size = New System.Drawing.Size(160, 20)
        Me.txtmobileno.TabIndex = 13
        '
        'lbl21cmbtestname
        '
        Me.lbl21cmbtestname.AutoSize = True
        Me.lbl21cmbtestname.Location = New System.Drawing.Point(180, 99)
        Me.lbl21cmbtestname.Name = "lbl21cmbtestname"
        Me.lbl21cmbtestname.Text = "Test Name"
        '
        'cmbtestname
        '
        Me.cmbtestname.FormattingEnabled = True
        Me.cmbtestname.Location = New System.Drawing.Point(180, 113)
        Me.cmbtestname.Name = "cmbtestname"
        Me.cmbtestname.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestname.TabIndex = 14
        '
        'lbl21TextBox1
        '
        Me.lbl21TextBox1.AutoSize = True
        Me.lbl21TextBox1.Location = New System.Drawing.Point(350, 99)
        Me.lbl21TextBox1.Name = "lbl21TextBox1"
        Me.lbl21TextBox1.Text = "Test Id"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(350, 113)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1.TabIndex = 15
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(520, 99)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Patient Name"
        '
        'txtname
        '
        Me.txtname.FormattingEnabled = True
        Me.txtname.Location = New System.Drawing.Point(520, 113)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 21)
        Me.txtname.TabIndex = 16
        '
        'lbl21cmbregno
        '
        Me.lbl21cmbregno.AutoSize = True
        Me.lbl21cmbregno.Location = New System.Drawing.Point(690, 99)
        Me.lbl21cmbregno.Name = "lbl21cmbregno"
        Me.lbl21cmbregno.Text = "Reg No"
        '
        'cmbregno
        '
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(690, 113)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbregno.TabIndex = 17
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(860, 113)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 18
        Me.Button6.Text = "Button6"
        Me.Button6.Visible = False
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(10, 143)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 19
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 16
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(520, 333)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(180, 143)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(160, 20)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Special Test Parameters"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(350, 143)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(160, 20)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = ""
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(520, 143)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(160, 20)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = ""
        '
        'Label15L
        '
        Me.Label15L.Location = New System.Drawing.Point(690, 143)
        Me.Label15L.Name = "Label15L"
        Me.Label15L.Size = New System.Drawing.Size(160, 20)
        Me.Label15L.TabIndex = 24
        Me.Label15L.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(860, 143)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 20)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = ""
        '
        'Label16L
        '
        Me.Label16L.Location = New System.Drawing.Point(10, 188)
        Me.Label16L.Name = "Label16L"
        Me.Label16L.Size = New System.Drawing.Size(160, 20)
        Me.Label16L.TabIndex = 26
        Me.Label16L.Text = "0"
        '
        'lbl21txttestsplreport
        '
        Me.lbl21txttestsplreport.AutoSize = True
        Me.lbl21txttestsplreport.Location = New System.Drawing.Point(180, 174)
        Me.lbl21txttestsplreport.Name = "lbl21txttestsplreport"
        Me.lbl21txttestsplreport.Text = "Special Report"
        '
        'txttestsplreport
        '
        Me.txttestsplreport.FormattingEnabled = True
        Me.txttestsplreport.Location = New System.Drawing.Point(180, 188)
        Me.txttestsplreport.Name = "txttestsplreport"
        Me.txttestsplreport.Size = New System.Drawing.Size(160, 21)
        Me.txttestsplreport.TabIndex = 27
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(10, 523)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox1.TabIndex = 28
        '
        'lbl21ComboBox4
        '
        Me.lbl21ComboBox4.AutoSize = True
        Me.lbl21ComboBox4.Location = New System.Drawing.Point(350, 174)
        Me.lbl21ComboBox4.Name = "lbl21ComboBox4"
        Me.lbl21ComboBox4.Text = "Print Format"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(350, 188)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox4.TabIndex = 29
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(350, 523)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox7.TabIndex = 30
        Me.GroupBox7.Text = "Remarks"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(690, 523)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox2.TabIndex = 31
        '
        'Column7
        '
        Me.Column7.HeaderText = "Column7"
        Me.Column7.Name = "Column7"
        '
        'lbl21cmbparametername
        '
        Me.lbl21cmbparametername.AutoSize = True
        Me.lbl21cmbparametername.Location = New System.Drawing.Point(520, 174)
        Me.lbl21cmbparametername.Name = "lbl21cmbparametername"
        Me.lbl21cmbparametername.Text = "Parameter Name"
        '
        'cmbparametername
        '
        Me.cmbparametername.FormattingEnabled = True
        Me.cmbparametername.Location = New System.Drawing.Point(520, 188)
        Me.cmbparametername.Name = "cmbparametername"
        Me.cmbparametername.Size = New System.Drawing.Size(160, 21)
        Me.cmbparametername.TabIndex = 32
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(690, 188)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton1.TabIndex = 33
        Me.RadioButton1.Text = "By Reg No"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(860, 188)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 20)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = ""
        '
        'lbl21DateTimePicker1report
        '
        Me.lbl21DateTimePicker1report.AutoSize = True
        Me.lbl21DateTimePicker1report.Location = New System.Drawing.Point(10, 219)
        Me.lbl21DateTimePicker1report.Name = "lbl21DateTimePicker1report"
        Me.lbl21DateTimePicker1report.Text = "Report"
        '
        'DateTimePicker1report
        '
        Me.DateTimePicker1report.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1report.Location = New System.Drawing.Point(10, 233)
        Me.DateTimePicker1report.Name = "DateTimePicker1report"
        Me.DateTimePicker1report.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1report.TabIndex = 35
        '
        'lbl21txtmanualregno
        '
        Me.lbl21txtmanualregno.AutoSize = True
        Me.lbl21txtmanualregno.Location = New System.Drawing.Point(180, 219)
        Me.lbl21txtmanualregno.Name = "lbl21txtmanualregno"
        Me.lbl21txtmanualregno.Text = "Nameof"
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(180, 233)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregno.TabIndex = 36
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(350, 233)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 37
        Me.CheckBox1.Text = "Fast Print"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(520, 233)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 38
        Me.Button5.Text = "Confirm Booking"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(690, 233)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 39
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'lbl21txtpid
        '
        Me.lbl21txtpid.AutoSize = True
        Me.lbl21txtpid.Location = New System.Drawing.Point(860, 219)
        Me.lbl21txtpid.Name = "lbl21txtpid"
        Me.lbl21txtpid.Text = "Pid"
        Me.lbl21txtpid.Visible = False
        '
        'txtpid
        '
        Me.txtpid.Location = New System.Drawing.Point(860, 233)
        Me.txtpid.Name = "txtpid"
        Me.txtpid.Size = New System.Drawing.Size(160, 20)
        Me.txtpid.TabIndex = 40
        Me.txtpid.Visible = False
        '
        'btndone
        '
        Me.btndone.Location = New System.Drawing.Point(10, 263)
        Me.btndone.Name = "btndone"
        Me.btndone.Size = New System.Drawing.Size(160, 25)
        Me.btndone.TabIndex = 41
        Me.btndone.Text = "Done"
        Me.btndone.Visible = False
        Me.btndone.UseVisualStyleBackColor = True
        '
        'DataGridView1testlist
        '
        Me.DataGridView1testlist.AllowUserToAddRows = False
        Me.DataGridView1testlist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1testlist.Location = New System.Drawing.Point(10, 623)
        Me.DataGridView1testlist.Name = "DataGridView1testlist"
        Me.DataGridView1testlist.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1testlist.TabIndex = 42
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(180, 263)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 25)
        Me.Button8.TabIndex = 43
        Me.Button8.Text = "Button8"
        Me.Button8.Visible = False
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(350, 263)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(160, 25)
        Me.Button9.TabIndex = 44
        Me.Button9.Text = "Button9"
        Me.Button9.Visible = False
        Me.Button9.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(520, 263)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox2.TabIndex = 45
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.Visible = False
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(690, 263)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox3.TabIndex = 46
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.Visible = False
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(860, 263)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox4.TabIndex = 47
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.Visible = False
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(10, 293)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton2.TabIndex = 48
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.Visible = False
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'newtestdone
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 775)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.DataGridView1testlist)
        Me.Controls.Add(Me.btndone)
        Me.Controls.Add(Me.txtpid)
        Me.Controls.Add(Me.lbl21txtpid)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.txtmanualregno)
        Me.Controls.Add(Me.lbl21txtmanualregno)
        Me.Controls.Add(Me.DateTimePicker1report)
        Me.Controls.Add(Me.lbl21DateTimePicker1report)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.cmbparametername)
        Me.Controls.Add(Me.lbl21cmbparametername)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.lbl21ComboBox4)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.txttestsplreport)
        Me.Controls.Add(Me.lbl21txttestsplreport)
        Me.Controls.Add(Me.Label16L)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label15L)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.lbl21cmbregno)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lbl21TextBox1)
        Me.Controls.Add(Me.cmbtestname)
        Me.Controls.Add(Me.lbl21cmbtestname)
        Me.Controls.Add(Me.txtmobileno)
        Me.Controls.Add(Me.lbl21txtmobileno)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.MaskedTextimetime)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtname1)
        Me.Controls.Add(Me.lbl21txtname1)
        Me.Controls.Add(Me.txtadd1)
        Me.Controls.Add(Me.lbl21txtadd1)
        Me.Controls.Add(Me.txtadd2)
        Me.Controls.Add(Me.lbl21txtadd2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lbl21ComboBox1)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.lbl21txtage)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.lbl21cmbrefby)
        Me.Controls.Add(Me.cmbtestregnumber)
        Me.Controls.Add(Me.lbl21cmbtestregnumber)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.datetimepicker1estbooking)
        Me.Controls.Add(Me.lbl21datetimepicker1estbooking)
        Me.Name = "newtestdone"
        Me.Text = "newtestdone"
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.MaskedTextimetime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1testlist, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21ComboBox4 As System.Windows.Forms.Label
    Friend WithEvents lbl21TextBox1 As System.Windows.Forms.Label
    Friend WithEvents lbl21datetimepicker1estbooking As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtestregnumber As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbrefby As System.Windows.Forms.Label
    Friend WithEvents lbl21txtage As System.Windows.Forms.Label
    Friend WithEvents lbl21ComboBox1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtadd2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtadd1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmobileno As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtestname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txttestsplreport As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbparametername As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1report As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmanualregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpid As System.Windows.Forms.Label

    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents txtpid As System.Windows.Forms.TextBox
    Friend WithEvents btndone As System.Windows.Forms.Button
    Friend WithEvents DataGridView1testlist As System.Windows.Forms.DataGridView
End Class
