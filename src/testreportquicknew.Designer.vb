<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class testreportquicknew
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress = New System.Windows.Forms.Label()
        Me.txtrefby = New System.Windows.Forms.TextBox()
        Me.lbl21txtrefby = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.lbl21txtage = New System.Windows.Forms.Label()
        Me.txtpatient = New System.Windows.Forms.TextBox()
        Me.lbl21txtpatient = New System.Windows.Forms.Label()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.lbl21txtentryno = New System.Windows.Forms.Label()
        Me.DataGridView1selecttest = New System.Windows.Forms.DataGridView()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregno = New System.Windows.Forms.Label()
        Me.txttestname = New System.Windows.Forms.TextBox()
        Me.lbl21txttestname = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.cmbformatname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbformatname = New System.Windows.Forms.Label()
        Me.txtunitname = New System.Windows.Forms.TextBox()
        Me.lbl21txtunitname = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.txtyearday = New System.Windows.Forms.TextBox()
        Me.lbl21txtyearday = New System.Windows.Forms.Label()
        Me.txtgroupname = New System.Windows.Forms.TextBox()
        Me.lbl21txtgroupname = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox1 = New System.Windows.Forms.Label()
        Me.chkadvanceprinton = New System.Windows.Forms.CheckBox()
        Me.txttimename = New System.Windows.Forms.TextBox()
        Me.lbl21txttimename = New System.Windows.Forms.Label()
        Me.chkremarksprintauto = New System.Windows.Forms.CheckBox()
        Me.txtpateintmob = New System.Windows.Forms.TextBox()
        Me.lbl21txtpateintmob = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.cmbtestregnumber = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtestregnumber = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblusermake = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.txtgender = New System.Windows.Forms.ComboBox()
        Me.lbl21txtgender = New System.Windows.Forms.Label()
        Me.txtcollectiondate = New System.Windows.Forms.DateTimePicker()
        Me.lbl21txtcollectiondate = New System.Windows.Forms.Label()
        Me.txtreportdate = New System.Windows.Forms.DateTimePicker()
        Me.lbl21txtreportdate = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.chkupdate = New System.Windows.Forms.CheckBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.chkformulaon = New System.Windows.Forms.CheckBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.DataGridView1fillreport = New System.Windows.Forms.DataGridView()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DataGridView1selecttest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1fillreport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl21txtaddress
        '
        Me.lbl21txtaddress.AutoSize = True
        Me.lbl21txtaddress.Location = New System.Drawing.Point(10, 9)
        Me.lbl21txtaddress.Name = "lbl21txtaddress"
        Me.lbl21txtaddress.Text = "Address"
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(10, 23)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress.TabIndex = 0
        '
        'lbl21txtrefby
        '
        Me.lbl21txtrefby.AutoSize = True
        Me.lbl21txtrefby.Location = New System.Drawing.Point(180, 9)
        Me.lbl21txtrefby.Name = "lbl21txtrefby"
        Me.lbl21txtrefby.Text = "Ref. By"
        '
        'txtrefby
        '
        Me.txtrefby.Location = New System.Drawing.Point(180, 23)
        Me.txtrefby.Name = "txtrefby"
        Me.txtrefby.Size = New System.Drawing.Size(160, 20)
        Me.txtrefby.TabIndex = 1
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
        'lbl21txtpatient
        '
        Me.lbl21txtpatient.AutoSize = True
        Me.lbl21txtpatient.Location = New System.Drawing.Point(520, 9)
        Me.lbl21txtpatient.Name = "lbl21txtpatient"
        Me.lbl21txtpatient.Text = "Patient Name"
        '
        'txtpatient
        '
        Me.txtpatient.Location = New System.Drawing.Point(520, 23)
        Me.txtpatient.Name = "txtpatient"
        Me.txtpatient.Size = New System.Drawing.Size(160, 20)
        Me.txtpatient.TabIndex = 3
        '
        'lbl21txtentryno
        '
        Me.lbl21txtentryno.AutoSize = True
        Me.lbl21txtentryno.Location = New System.Drawing.Point(690, 9)
        Me.lbl21txtentryno.Name = "lbl21txtentryno"
        Me.lbl21txtentryno.Text = "Parameter"
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(690, 23)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(160, 20)
        Me.txtentryno.TabIndex = 4
        '
        'DataGridView1selecttest
        '
        Me.DataGridView1selecttest.AllowUserToAddRows = False
        Me.DataGridView1selecttest.ColumnCount = 3
        Me.DataGridView1selecttest.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1selecttest.Location = New System.Drawing.Point(10, 318)
        Me.DataGridView1selecttest.Name = "DataGridView1selecttest"
        Me.DataGridView1selecttest.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1selecttest.TabIndex = 5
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
        Me.txtregno.TabIndex = 6
        '
        'lbl21txttestname
        '
        Me.lbl21txttestname.AutoSize = True
        Me.lbl21txttestname.Location = New System.Drawing.Point(10, 54)
        Me.lbl21txttestname.Name = "lbl21txttestname"
        Me.lbl21txttestname.Text = "Test Group"
        '
        'txttestname
        '
        Me.txttestname.Location = New System.Drawing.Point(10, 68)
        Me.txttestname.Name = "txttestname"
        Me.txttestname.Size = New System.Drawing.Size(160, 20)
        Me.txttestname.TabIndex = 7
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 15
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(520, 318)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 8
        '
        'lbl21cmbformatname
        '
        Me.lbl21cmbformatname.AutoSize = True
        Me.lbl21cmbformatname.Location = New System.Drawing.Point(180, 54)
        Me.lbl21cmbformatname.Name = "lbl21cmbformatname"
        Me.lbl21cmbformatname.Text = "Format Name"
        '
        'cmbformatname
        '
        Me.cmbformatname.FormattingEnabled = True
        Me.cmbformatname.Location = New System.Drawing.Point(180, 68)
        Me.cmbformatname.Name = "cmbformatname"
        Me.cmbformatname.Size = New System.Drawing.Size(160, 21)
        Me.cmbformatname.TabIndex = 9
        '
        'lbl21txtunitname
        '
        Me.lbl21txtunitname.AutoSize = True
        Me.lbl21txtunitname.Location = New System.Drawing.Point(350, 54)
        Me.lbl21txtunitname.Name = "lbl21txtunitname"
        Me.lbl21txtunitname.Text = "Unit Name"
        '
        'txtunitname
        '
        Me.txtunitname.Location = New System.Drawing.Point(350, 68)
        Me.txtunitname.Name = "txtunitname"
        Me.txtunitname.Size = New System.Drawing.Size(160, 20)
        Me.txtunitname.TabIndex = 10
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnCount = 7
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(10, 508)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView2.TabIndex = 11
        '
        'lbl21txtyearday
        '
        Me.lbl21txtyearday.AutoSize = True
        Me.lbl21txtyearday.Location = New System.Drawing.Point(520, 54)
        Me.lbl21txtyearday.Name = "lbl21txtyearday"
        Me.lbl21txtyearday.Text = "Year Day"
        '
        'txtyearday
        '
        Me.txtyearday.Location = New System.Drawing.Point(520, 68)
        Me.txtyearday.Name = "txtyearday"
        Me.txtyearday.Size = New System.Drawing.Size(160, 20)
        Me.txtyearday.TabIndex = 12
        '
        'lbl21txtgroupname
        '
        Me.lbl21txtgroupname.AutoSize = True
        Me.lbl21txtgroupname.Location = New System.Drawing.Point(690, 54)
        Me.lbl21txtgroupname.Name = "lbl21txtgroupname"
        Me.lbl21txtgroupname.Text = "Group Name"
        '
        'txtgroupname
        '
        Me.txtgroupname.Location = New System.Drawing.Point(690, 68)
        Me.txtgroupname.Name = "txtgroupname"
        Me.txtgroupname.Size = New System.Drawing.Size(160, 20)
        Me.txtgroupname.TabIndex = 13
        '
        'lbl21ComboBox1
        '
        Me.lbl21ComboBox1.AutoSize = True
        Me.lbl21ComboBox1.Location = New System.Drawing.Point(860, 54)
        Me.lbl21ComboBox1.Name = "lbl21ComboBox1"
        Me.lbl21ComboBox1.Text = "Testname"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(860, 68)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 14
        '
        'chkadvanceprinton
        '
        Me.chkadvanceprinton.Location = New System.Drawing.Point(10, 113)
        Me.chkadvanceprinton.Name = "chkadvanceprinton"
        Me.chkadvanceprinton.Size = New System.Drawing.Size(160, 20)
        Me.chkadvanceprinton.TabIndex = 15
        Me.chkadvanceprinton.Text = "Advance Print"
        Me.chkadvanceprinton.UseVisualStyleBackColor = True
        '
        'lbl21txttimename
        '
        Me.lbl21txttimename.AutoSize = True
        Me.lbl21txttimename.Location = New System.Drawing.Point(180, 99)
        Me.lbl21txttimename.Name = "lbl21txttimename"
        Me.lbl21txttimename.Text = "Report Time"
        '
        'txttimename
        '
        Me.txttimename.Location = New System.Drawing.Point(180, 113)
        Me.txttimename.Name = "txttimename"
        Me.txttimename.Size = New System.Drawing.Size(160, 20)
        Me.txttimename.TabIndex = 16
        '
        'chkremarksprintauto
        '
        Me.chkremarksprintauto.Location = New System.Drawing.Point(350, 113)
        Me.chkremarksprintauto.Name = "chkremarksprintauto"
        Me.chkremarksprintauto.Size = New System.Drawing.Size(160, 20)
        Me.chkremarksprintauto.TabIndex = 17
        Me.chkremarksprintauto.Text = "Print Remarks Auto"
        Me.chkremarksprintauto.UseVisualStyleBackColor = True
        '
        'lbl21txtpateintmob
        '
        Me.lbl21txtpateintmob.AutoSize = True
        Me.lbl21txtpateintmob.Location = New System.Drawing.Point(520, 99)
        Me.lbl21txtpateintmob.Name = "lbl21txtpateintmob"
        Me.lbl21txtpateintmob.Text = "Patient Mobile"
        '
        'txtpateintmob
        '
        Me.txtpateintmob.Location = New System.Drawing.Point(520, 113)
        Me.txtpateintmob.Name = "txtpateintmob"
        Me.txtpateintmob.Size = New System.Drawing.Size(160, 20)
        Me.txtpateintmob.TabIndex = 18
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(690, 113)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 19
        Me.Button5.Text = "Print"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(860, 113)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 20
        Me.Button4.Text = "Delete"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(10, 158)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "Print"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'lbl21cmbtestregnumber
        '
        Me.lbl21cmbtestregnumber.AutoSize = True
        Me.lbl21cmbtestregnumber.Location = New System.Drawing.Point(180, 144)
        Me.lbl21cmbtestregnumber.Name = "lbl21cmbtestregnumber"
        Me.lbl21cmbtestregnumber.Text = "Test Reg Number"
        '
        'cmbtestregnumber
        '
        Me.cmbtestregnumber.FormattingEnabled = True
        Me.cmbtestregnumber.Location = New System.Drawing.Point(180, 158)
        Me.cmbtestregnumber.Name = "cmbtestregnumber"
        Me.cmbtestregnumber.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestregnumber.TabIndex = 22
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 158)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "Save and Print"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblusermake
        '
        Me.lblusermake.Location = New System.Drawing.Point(520, 158)
        Me.lblusermake.Name = "lblusermake"
        Me.lblusermake.Size = New System.Drawing.Size(160, 20)
        Me.lblusermake.TabIndex = 24
        Me.lblusermake.Text = ""
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(690, 158)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox2.TabIndex = 25
        Me.CheckBox2.Text = "Remarks"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(520, 508)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox1.TabIndex = 26
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(860, 158)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 27
        Me.Button6.Text = "Print"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(10, 203)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox9.TabIndex = 28
        Me.CheckBox9.Text = "Test List"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(180, 203)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 29
        Me.CheckBox1.Text = "Select All"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(350, 203)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox3.TabIndex = 30
        Me.CheckBox3.Text = "2nd Copy"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(520, 203)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox4.TabIndex = 31
        Me.CheckBox4.Text = "More Details"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(10, 698)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox2.TabIndex = 32
        Me.GroupBox2.Text = "More Details"
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(690, 203)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox5.TabIndex = 33
        Me.CheckBox5.Text = "CheckBox5"
        Me.CheckBox5.Visible = False
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'lbl21txtgender
        '
        Me.lbl21txtgender.AutoSize = True
        Me.lbl21txtgender.Location = New System.Drawing.Point(860, 189)
        Me.lbl21txtgender.Name = "lbl21txtgender"
        Me.lbl21txtgender.Text = "Gender"
        '
        'txtgender
        '
        Me.txtgender.FormattingEnabled = True
        Me.txtgender.Location = New System.Drawing.Point(860, 203)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(160, 21)
        Me.txtgender.TabIndex = 34
        '
        'lbl21txtcollectiondate
        '
        Me.lbl21txtcollectiondate.AutoSize = True
        Me.lbl21txtcollectiondate.Location = New System.Drawing.Point(10, 234)
        Me.lbl21txtcollectiondate.Name = "lbl21txtcollectiondate"
        Me.lbl21txtcollectiondate.Text = "Date 1"
        '
        'txtcollectiondate
        '
        Me.txtcollectiondate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtcollectiondate.Location = New System.Drawing.Point(10, 248)
        Me.txtcollectiondate.Name = "txtcollectiondate"
        Me.txtcollectiondate.Size = New System.Drawing.Size(160, 20)
        Me.txtcollectiondate.TabIndex = 35
        '
        'lbl21txtreportdate
        '
        Me.lbl21txtreportdate.AutoSize = True
        Me.lbl21txtreportdate.Location = New System.Drawing.Point(180, 234)
        Me.lbl21txtreportdate.Name = "lbl21txtreportdate"
        Me.lbl21txtreportdate.Text = "Date 1"
        '
        'txtreportdate
        '
        Me.txtreportdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtreportdate.Location = New System.Drawing.Point(180, 248)
        Me.txtreportdate.Name = "txtreportdate"
        Me.txtreportdate.Size = New System.Drawing.Size(160, 20)
        Me.txtreportdate.TabIndex = 36
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(350, 698)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox5.TabIndex = 37
        Me.GroupBox5.Text = "More Details"
        '
        'chkupdate
        '
        Me.chkupdate.Location = New System.Drawing.Point(350, 248)
        Me.chkupdate.Name = "chkupdate"
        Me.chkupdate.Size = New System.Drawing.Size(160, 20)
        Me.chkupdate.TabIndex = 38
        Me.chkupdate.Text = "Update"
        Me.chkupdate.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(520, 248)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton2.TabIndex = 39
        Me.RadioButton2.Text = "By Report No"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(690, 698)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox6.TabIndex = 40
        Me.GroupBox6.Text = ""
        '
        'chkformulaon
        '
        Me.chkformulaon.Location = New System.Drawing.Point(690, 248)
        Me.chkformulaon.Name = "chkformulaon"
        Me.chkformulaon.Size = New System.Drawing.Size(160, 20)
        Me.chkformulaon.TabIndex = 41
        Me.chkformulaon.Text = "Formula On"
        Me.chkformulaon.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(860, 248)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 42
        Me.Button7.Text = "Open Test Booking Report"
        Me.Button7.Visible = False
        Me.Button7.UseVisualStyleBackColor = True
        '
        'DataGridView1fillreport
        '
        Me.DataGridView1fillreport.AllowUserToAddRows = False
        Me.DataGridView1fillreport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1fillreport.Location = New System.Drawing.Point(10, 798)
        Me.DataGridView1fillreport.Name = "DataGridView1fillreport"
        Me.DataGridView1fillreport.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1fillreport.TabIndex = 43
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(10, 278)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox6.TabIndex = 44
        Me.CheckBox6.Text = "CheckBox6"
        Me.CheckBox6.Visible = False
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(180, 278)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton1.TabIndex = 45
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.Visible = False
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(350, 278)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton3.TabIndex = 46
        Me.RadioButton3.Text = "RadioButton3"
        Me.RadioButton3.Visible = False
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(520, 278)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 47
        Me.Button2.Text = "Close"
        Me.Button2.Visible = False
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(690, 278)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 25)
        Me.Button8.TabIndex = 48
        Me.Button8.Text = "Print"
        Me.Button8.Visible = False
        Me.Button8.UseVisualStyleBackColor = True
        '
        'testreportquicknew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 790)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.DataGridView1fillreport)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.chkformulaon)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.chkupdate)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.txtreportdate)
        Me.Controls.Add(Me.lbl21txtreportdate)
        Me.Controls.Add(Me.txtcollectiondate)
        Me.Controls.Add(Me.lbl21txtcollectiondate)
        Me.Controls.Add(Me.txtgender)
        Me.Controls.Add(Me.lbl21txtgender)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.lblusermake)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cmbtestregnumber)
        Me.Controls.Add(Me.lbl21cmbtestregnumber)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.txtpateintmob)
        Me.Controls.Add(Me.lbl21txtpateintmob)
        Me.Controls.Add(Me.chkremarksprintauto)
        Me.Controls.Add(Me.txttimename)
        Me.Controls.Add(Me.lbl21txttimename)
        Me.Controls.Add(Me.chkadvanceprinton)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lbl21ComboBox1)
        Me.Controls.Add(Me.txtgroupname)
        Me.Controls.Add(Me.lbl21txtgroupname)
        Me.Controls.Add(Me.txtyearday)
        Me.Controls.Add(Me.lbl21txtyearday)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.txtunitname)
        Me.Controls.Add(Me.lbl21txtunitname)
        Me.Controls.Add(Me.cmbformatname)
        Me.Controls.Add(Me.lbl21cmbformatname)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.txttestname)
        Me.Controls.Add(Me.lbl21txttestname)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.lbl21txtregno)
        Me.Controls.Add(Me.DataGridView1selecttest)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.lbl21txtentryno)
        Me.Controls.Add(Me.txtpatient)
        Me.Controls.Add(Me.lbl21txtpatient)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.lbl21txtage)
        Me.Controls.Add(Me.txtrefby)
        Me.Controls.Add(Me.lbl21txtrefby)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.lbl21txtaddress)
        Me.Name = "testreportquicknew"
        Me.Text = "testreportquicknew"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.DataGridView1selecttest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1fillreport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21txtaddress As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrefby As System.Windows.Forms.Label
    Friend WithEvents lbl21txtage As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpatient As System.Windows.Forms.Label
    Friend WithEvents lbl21txtentryno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txttestname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbformatname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtunitname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtyearday As System.Windows.Forms.Label
    Friend WithEvents lbl21txtgroupname As System.Windows.Forms.Label
    Friend WithEvents lbl21ComboBox1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txttimename As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpateintmob As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtestregnumber As System.Windows.Forms.Label
    Friend WithEvents lbl21txtgender As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcollectiondate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtreportdate As System.Windows.Forms.Label

    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents chkupdate As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents chkformulaon As System.Windows.Forms.CheckBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1fillreport As System.Windows.Forms.DataGridView
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
End Class
