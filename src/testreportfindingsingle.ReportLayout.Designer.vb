<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class testreportfindingsingle
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txttestidno = New System.Windows.Forms.TextBox()
        Me.lbl21txttestidno = New System.Windows.Forms.Label()
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmanualregno = New System.Windows.Forms.Label()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.chkremarksprint = New System.Windows.Forms.CheckBox()
        Me.lblusermake = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtreportdate = New System.Windows.Forms.TextBox()
        Me.lbl21txtreportdate = New System.Windows.Forms.Label()
        Me.txtcollectiondate = New System.Windows.Forms.TextBox()
        Me.lbl21txtcollectiondate = New System.Windows.Forms.Label()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress = New System.Windows.Forms.Label()
        Me.txtrefby = New System.Windows.Forms.TextBox()
        Me.lbl21txtrefby = New System.Windows.Forms.Label()
        Me.txtgender = New System.Windows.Forms.TextBox()
        Me.lbl21txtgender = New System.Windows.Forms.Label()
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
        Me.DataGridView1result = New System.Windows.Forms.DataGridView()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.cmbformatname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbformatname = New System.Windows.Forms.Label()
        Me.txtgroupname = New System.Windows.Forms.TextBox()
        Me.lbl21txtgroupname = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkupdate = New System.Windows.Forms.CheckBox()
        Me.cmbtestregnumber = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtestregnumber = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.txtunitname = New System.Windows.Forms.TextBox()
        Me.lbl21txtunitname = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox1 = New System.Windows.Forms.Label()
        Me.chkadvanceprinton = New System.Windows.Forms.CheckBox()
        Me.txttimename = New System.Windows.Forms.TextBox()
        Me.lbl21txttimename = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.chkremarksprintauto = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtyearday = New System.Windows.Forms.TextBox()
        Me.lbl21txtyearday = New System.Windows.Forms.Label()
        Me.chkformulaon = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.txtpateintmob = New System.Windows.Forms.TextBox()
        Me.lbl21txtpateintmob = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkqrcodeprint = New System.Windows.Forms.CheckBox()
        Me.chktestformopn = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.checktoactivehbper = New System.Windows.Forms.CheckBox()
        Me.chkonebyoneprint = New System.Windows.Forms.CheckBox()
        Me.txttitleprint = New System.Windows.Forms.TextBox()
        Me.lbl21txttitleprint = New System.Windows.Forms.Label()
        Me.lblcollectiontime = New System.Windows.Forms.Label()
        Me.DateTimePicker1reportime = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1reportime = New System.Windows.Forms.Label()
        Me.txtrecdate = New System.Windows.Forms.TextBox()
        Me.lbl21txtrecdate = New System.Windows.Forms.Label()
        Me.DateTimePicker1rectime = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1rectime = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView1fillreport = New System.Windows.Forms.DataGridView()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.DataGridView1selecttest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1result, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1fillreport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(10, 23)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox3.TabIndex = 0
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(180, 23)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(160, 20)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = ""
        '
        'lbl21txttestidno
        '
        Me.lbl21txttestidno.AutoSize = True
        Me.lbl21txttestidno.Location = New System.Drawing.Point(350, 9)
        Me.lbl21txttestidno.Name = "lbl21txttestidno"
        Me.lbl21txttestidno.Text = "Test Id No"
        '
        'txttestidno
        '
        Me.txttestidno.Location = New System.Drawing.Point(350, 23)
        Me.txttestidno.Name = "txttestidno"
        Me.txttestidno.Size = New System.Drawing.Size(160, 20)
        Me.txttestidno.TabIndex = 2
        '
        'lbl21txtmanualregno
        '
        Me.lbl21txtmanualregno.AutoSize = True
        Me.lbl21txtmanualregno.Location = New System.Drawing.Point(520, 9)
        Me.lbl21txtmanualregno.Name = "lbl21txtmanualregno"
        Me.lbl21txtmanualregno.Text = "Manual Reg No"
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(520, 23)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregno.TabIndex = 3
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(690, 23)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox9.TabIndex = 4
        Me.CheckBox9.Text = "Test List"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(860, 23)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 5
        Me.CheckBox1.Text = "Select All"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'chkremarksprint
        '
        Me.chkremarksprint.Location = New System.Drawing.Point(10, 68)
        Me.chkremarksprint.Name = "chkremarksprint"
        Me.chkremarksprint.Size = New System.Drawing.Size(160, 20)
        Me.chkremarksprint.TabIndex = 6
        Me.chkremarksprint.Text = "Print Remarks"
        Me.chkremarksprint.UseVisualStyleBackColor = True
        '
        'lblusermake
        '
        Me.lblusermake.Location = New System.Drawing.Point(180, 68)
        Me.lblusermake.Name = "lblusermake"
        Me.lblusermake.Size = New System.Drawing.Size(160, 20)
        Me.lblusermake.TabIndex = 7
        Me.lblusermake.Text = ""
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(350, 68)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 8
        Me.Button5.Text = "Print"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(10, 423)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.Text = ""
        '
        'lbl21txtreportdate
        '
        Me.lbl21txtreportdate.AutoSize = True
        Me.lbl21txtreportdate.Location = New System.Drawing.Point(520, 54)
        Me.lbl21txtreportdate.Name = "lbl21txtreportdate"
        Me.lbl21txtreportdate.Text = "Report Date"
        '
        'txtreportdate
        '
        Me.txtreportdate.Location = New System.Drawing.Point(520, 68)
        Me.txtreportdate.Name = "txtreportdate"
        Me.txtreportdate.Size = New System.Drawing.Size(160, 20)
        Me.txtreportdate.TabIndex = 10
        '
        'lbl21txtcollectiondate
        '
        Me.lbl21txtcollectiondate.AutoSize = True
        Me.lbl21txtcollectiondate.Location = New System.Drawing.Point(690, 54)
        Me.lbl21txtcollectiondate.Name = "lbl21txtcollectiondate"
        Me.lbl21txtcollectiondate.Text = "Date Report"
        '
        'txtcollectiondate
        '
        Me.txtcollectiondate.Location = New System.Drawing.Point(690, 68)
        Me.txtcollectiondate.Name = "txtcollectiondate"
        Me.txtcollectiondate.Size = New System.Drawing.Size(160, 20)
        Me.txtcollectiondate.TabIndex = 11
        '
        'lbl21txtaddress
        '
        Me.lbl21txtaddress.AutoSize = True
        Me.lbl21txtaddress.Location = New System.Drawing.Point(860, 54)
        Me.lbl21txtaddress.Name = "lbl21txtaddress"
        Me.lbl21txtaddress.Text = "Address"
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(860, 68)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress.TabIndex = 12
        '
        'lbl21txtrefby
        '
        Me.lbl21txtrefby.AutoSize = True
        Me.lbl21txtrefby.Location = New System.Drawing.Point(10, 99)
        Me.lbl21txtrefby.Name = "lbl21txtrefby"
        Me.lbl21txtrefby.Text = "Doctor Name"
        '
        'txtrefby
        '
        Me.txtrefby.Location = New System.Drawing.Point(10, 113)
        Me.txtrefby.Name = "txtrefby"
        Me.txtrefby.Size = New System.Drawing.Size(160, 20)
        Me.txtrefby.TabIndex = 13
        '
        'lbl21txtgender
        '
        Me.lbl21txtgender.AutoSize = True
        Me.lbl21txtgender.Location = New System.Drawing.Point(180, 99)
        Me.lbl21txtgender.Name = "lbl21txtgender"
        Me.lbl21txtgender.Text = "Sex"
        '
        'txtgender
        '
        Me.txtgender.Location = New System.Drawing.Point(180, 113)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(160, 20)
        Me.txtgender.TabIndex = 14
        '
        'lbl21txtage
        '
        Me.lbl21txtage.AutoSize = True
        Me.lbl21txtage.Location = New System.Drawing.Point(350, 99)
        Me.lbl21txtage.Name = "lbl21txtage"
        Me.lbl21txtage.Text = "Age"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(350, 113)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 15
        '
        'lbl21txtpatient
        '
        Me.lbl21txtpatient.AutoSize = True
        Me.lbl21txtpatient.Location = New System.Drawing.Point(520, 99)
        Me.lbl21txtpatient.Name = "lbl21txtpatient"
        Me.lbl21txtpatient.Text = "Reg No"
        '
        'txtpatient
        '
        Me.txtpatient.Location = New System.Drawing.Point(520, 113)
        Me.txtpatient.Name = "txtpatient"
        Me.txtpatient.Size = New System.Drawing.Size(160, 20)
        Me.txtpatient.TabIndex = 16
        '
        'lbl21txtentryno
        '
        Me.lbl21txtentryno.AutoSize = True
        Me.lbl21txtentryno.Location = New System.Drawing.Point(690, 99)
        Me.lbl21txtentryno.Name = "lbl21txtentryno"
        Me.lbl21txtentryno.Text = "Parameter"
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(690, 113)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(160, 20)
        Me.txtentryno.TabIndex = 17
        '
        'DataGridView1selecttest
        '
        Me.DataGridView1selecttest.AllowUserToAddRows = False
        Me.DataGridView1selecttest.ColumnCount = 3
        Me.DataGridView1selecttest.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1selecttest.Location = New System.Drawing.Point(350, 423)
        Me.DataGridView1selecttest.Name = "DataGridView1selecttest"
        Me.DataGridView1selecttest.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1selecttest.TabIndex = 18
        '
        'lbl21txtregno
        '
        Me.lbl21txtregno.AutoSize = True
        Me.lbl21txtregno.Location = New System.Drawing.Point(860, 99)
        Me.lbl21txtregno.Name = "lbl21txtregno"
        Me.lbl21txtregno.Text = "Patient Reg No"
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(860, 113)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 19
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
        'DataGridView1result
        '
        Me.DataGridView1result.AllowUserToAddRows = False
        Me.DataGridView1result.ColumnCount = 23
        Me.DataGridView1result.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1result.Location = New System.Drawing.Point(10, 613)
        Me.DataGridView1result.Name = "DataGridView1result"
        Me.DataGridView1result.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1result.TabIndex = 21
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(180, 158)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 22
        Me.Button4.Text = "Delete"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(350, 158)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 23
        Me.Button3.Text = "Update and Print"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'lbl21cmbformatname
        '
        Me.lbl21cmbformatname.AutoSize = True
        Me.lbl21cmbformatname.Location = New System.Drawing.Point(520, 144)
        Me.lbl21cmbformatname.Name = "lbl21cmbformatname"
        Me.lbl21cmbformatname.Text = "Format Name"
        '
        'cmbformatname
        '
        Me.cmbformatname.FormattingEnabled = True
        Me.cmbformatname.Location = New System.Drawing.Point(520, 158)
        Me.cmbformatname.Name = "cmbformatname"
        Me.cmbformatname.Size = New System.Drawing.Size(160, 21)
        Me.cmbformatname.TabIndex = 24
        '
        'lbl21txtgroupname
        '
        Me.lbl21txtgroupname.AutoSize = True
        Me.lbl21txtgroupname.Location = New System.Drawing.Point(690, 144)
        Me.lbl21txtgroupname.Name = "lbl21txtgroupname"
        Me.lbl21txtgroupname.Text = "Group Name"
        '
        'txtgroupname
        '
        Me.txtgroupname.Location = New System.Drawing.Point(690, 158)
        Me.txtgroupname.Name = "txtgroupname"
        Me.txtgroupname.Size = New System.Drawing.Size(160, 20)
        Me.txtgroupname.TabIndex = 25
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(520, 613)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox3.TabIndex = 26
        Me.GroupBox3.Text = ""
        '
        'chkupdate
        '
        Me.chkupdate.Location = New System.Drawing.Point(860, 158)
        Me.chkupdate.Name = "chkupdate"
        Me.chkupdate.Size = New System.Drawing.Size(160, 20)
        Me.chkupdate.TabIndex = 27
        Me.chkupdate.Text = "Update"
        Me.chkupdate.UseVisualStyleBackColor = True
        '
        'lbl21cmbtestregnumber
        '
        Me.lbl21cmbtestregnumber.AutoSize = True
        Me.lbl21cmbtestregnumber.Location = New System.Drawing.Point(10, 189)
        Me.lbl21cmbtestregnumber.Name = "lbl21cmbtestregnumber"
        Me.lbl21cmbtestregnumber.Text = "Test Reg Number"
        '
        'cmbtestregnumber
        '
        Me.cmbtestregnumber.FormattingEnabled = True
        Me.cmbtestregnumber.Location = New System.Drawing.Point(10, 203)
        Me.cmbtestregnumber.Name = "cmbtestregnumber"
        Me.cmbtestregnumber.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestregnumber.TabIndex = 28
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(180, 203)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton2.TabIndex = 29
        Me.RadioButton2.Text = "By Report No"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'lbl21txtunitname
        '
        Me.lbl21txtunitname.AutoSize = True
        Me.lbl21txtunitname.Location = New System.Drawing.Point(350, 189)
        Me.lbl21txtunitname.Name = "lbl21txtunitname"
        Me.lbl21txtunitname.Text = "Unit Name"
        '
        'txtunitname
        '
        Me.txtunitname.Location = New System.Drawing.Point(350, 203)
        Me.txtunitname.Name = "txtunitname"
        Me.txtunitname.Size = New System.Drawing.Size(160, 20)
        Me.txtunitname.TabIndex = 30
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(10, 803)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox5.TabIndex = 31
        Me.GroupBox5.Text = "More Details"
        '
        'lbl21ComboBox1
        '
        Me.lbl21ComboBox1.AutoSize = True
        Me.lbl21ComboBox1.Location = New System.Drawing.Point(520, 189)
        Me.lbl21ComboBox1.Name = "lbl21ComboBox1"
        Me.lbl21ComboBox1.Text = "Test Name"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(520, 203)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 32
        '
        'chkadvanceprinton
        '
        Me.chkadvanceprinton.Location = New System.Drawing.Point(690, 203)
        Me.chkadvanceprinton.Name = "chkadvanceprinton"
        Me.chkadvanceprinton.Size = New System.Drawing.Size(160, 20)
        Me.chkadvanceprinton.TabIndex = 33
        Me.chkadvanceprinton.Text = "Advance Print"
        Me.chkadvanceprinton.UseVisualStyleBackColor = True
        '
        'lbl21txttimename
        '
        Me.lbl21txttimename.AutoSize = True
        Me.lbl21txttimename.Location = New System.Drawing.Point(860, 189)
        Me.lbl21txttimename.Name = "lbl21txttimename"
        Me.lbl21txttimename.Text = "Report Time"
        '
        'txttimename
        '
        Me.txttimename.Location = New System.Drawing.Point(860, 203)
        Me.txttimename.Name = "txttimename"
        Me.txttimename.Size = New System.Drawing.Size(160, 20)
        Me.txttimename.TabIndex = 34
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnCount = 7
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(350, 803)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView2.TabIndex = 35
        '
        'chkremarksprintauto
        '
        Me.chkremarksprintauto.Location = New System.Drawing.Point(10, 248)
        Me.chkremarksprintauto.Name = "chkremarksprintauto"
        Me.chkremarksprintauto.Size = New System.Drawing.Size(160, 20)
        Me.chkremarksprintauto.TabIndex = 36
        Me.chkremarksprintauto.Text = "Print Remarks Auto"
        Me.chkremarksprintauto.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(180, 248)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 37
        Me.Button1.Text = "Save and Next"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lbl21txtyearday
        '
        Me.lbl21txtyearday.AutoSize = True
        Me.lbl21txtyearday.Location = New System.Drawing.Point(350, 234)
        Me.lbl21txtyearday.Name = "lbl21txtyearday"
        Me.lbl21txtyearday.Text = "Year Day"
        '
        'txtyearday
        '
        Me.txtyearday.Location = New System.Drawing.Point(350, 248)
        Me.txtyearday.Name = "txtyearday"
        Me.txtyearday.Size = New System.Drawing.Size(160, 20)
        Me.txtyearday.TabIndex = 38
        '
        'chkformulaon
        '
        Me.chkformulaon.Location = New System.Drawing.Point(520, 248)
        Me.chkformulaon.Name = "chkformulaon"
        Me.chkformulaon.Size = New System.Drawing.Size(160, 20)
        Me.chkformulaon.TabIndex = 39
        Me.chkformulaon.Text = "Formula On"
        Me.chkformulaon.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(10, 993)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox6.TabIndex = 40
        Me.GroupBox6.Text = ""
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(690, 248)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox2.TabIndex = 41
        Me.CheckBox2.Text = "Remarks"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(350, 993)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox1.TabIndex = 42
        '
        'lbl21txtpateintmob
        '
        Me.lbl21txtpateintmob.AutoSize = True
        Me.lbl21txtpateintmob.Location = New System.Drawing.Point(860, 234)
        Me.lbl21txtpateintmob.Name = "lbl21txtpateintmob"
        Me.lbl21txtpateintmob.Text = "Patient Mobile"
        '
        'txtpateintmob
        '
        Me.txtpateintmob.Location = New System.Drawing.Point(860, 248)
        Me.txtpateintmob.Name = "txtpateintmob"
        Me.txtpateintmob.Size = New System.Drawing.Size(160, 20)
        Me.txtpateintmob.TabIndex = 43
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(10, 278)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 44
        Me.Button6.Text = "Print"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(690, 993)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox2.TabIndex = 45
        Me.GroupBox2.Text = "More Details"
        '
        'chkqrcodeprint
        '
        Me.chkqrcodeprint.Location = New System.Drawing.Point(180, 278)
        Me.chkqrcodeprint.Name = "chkqrcodeprint"
        Me.chkqrcodeprint.Size = New System.Drawing.Size(160, 20)
        Me.chkqrcodeprint.TabIndex = 46
        Me.chkqrcodeprint.Text = "Print QR Code"
        Me.chkqrcodeprint.UseVisualStyleBackColor = True
        '
        'chktestformopn
        '
        Me.chktestformopn.Location = New System.Drawing.Point(350, 278)
        Me.chktestformopn.Name = "chktestformopn"
        Me.chktestformopn.Size = New System.Drawing.Size(160, 20)
        Me.chktestformopn.TabIndex = 47
        Me.chktestformopn.Text = "Testformopn"
        Me.chktestformopn.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(10, 1093)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox7.TabIndex = 48
        Me.GroupBox7.Text = ""
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(350, 1093)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox2.TabIndex = 49
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(520, 278)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(160, 20)
        Me.TextBox3.TabIndex = 50
        '
        'checktoactivehbper
        '
        Me.checktoactivehbper.Location = New System.Drawing.Point(690, 278)
        Me.checktoactivehbper.Name = "checktoactivehbper"
        Me.checktoactivehbper.Size = New System.Drawing.Size(160, 20)
        Me.checktoactivehbper.TabIndex = 51
        Me.checktoactivehbper.Text = "Hb % from Haemoglobin"
        Me.checktoactivehbper.UseVisualStyleBackColor = True
        '
        'chkonebyoneprint
        '
        Me.chkonebyoneprint.Location = New System.Drawing.Point(860, 278)
        Me.chkonebyoneprint.Name = "chkonebyoneprint"
        Me.chkonebyoneprint.Size = New System.Drawing.Size(160, 20)
        Me.chkonebyoneprint.TabIndex = 52
        Me.chkonebyoneprint.Text = "Onebyoneprint"
        Me.chkonebyoneprint.UseVisualStyleBackColor = True
        '
        'lbl21txttitleprint
        '
        Me.lbl21txttitleprint.AutoSize = True
        Me.lbl21txttitleprint.Location = New System.Drawing.Point(10, 309)
        Me.lbl21txttitleprint.Name = "lbl21txttitleprint"
        Me.lbl21txttitleprint.Text = "Title Print"
        '
        'txttitleprint
        '
        Me.txttitleprint.Location = New System.Drawing.Point(10, 323)
        Me.txttitleprint.Name = "txttitleprint"
        Me.txttitleprint.Size = New System.Drawing.Size(160, 20)
        Me.txttitleprint.TabIndex = 53
        '
        'lblcollectiontime
        '
        Me.lblcollectiontime.Location = New System.Drawing.Point(180, 323)
        Me.lblcollectiontime.Name = "lblcollectiontime"
        Me.lblcollectiontime.Size = New System.Drawing.Size(160, 20)
        Me.lblcollectiontime.TabIndex = 54
        Me.lblcollectiontime.Text = "Collectiontime"
        '
        'lbl21DateTimePicker1reportime
        '
        Me.lbl21DateTimePicker1reportime.AutoSize = True
        Me.lbl21DateTimePicker1reportime.Location = New System.Drawing.Point(350, 309)
        Me.lbl21DateTimePicker1reportime.Name = "lbl21DateTimePicker1reportime"
        Me.lbl21DateTimePicker1reportime.Text = "Report Ime"
        '
        'DateTimePicker1reportime
        '
        Me.DateTimePicker1reportime.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1reportime.Location = New System.Drawing.Point(350, 323)
        Me.DateTimePicker1reportime.Name = "DateTimePicker1reportime"
        Me.DateTimePicker1reportime.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1reportime.TabIndex = 55
        '
        'lbl21txtrecdate
        '
        Me.lbl21txtrecdate.AutoSize = True
        Me.lbl21txtrecdate.Location = New System.Drawing.Point(520, 309)
        Me.lbl21txtrecdate.Name = "lbl21txtrecdate"
        Me.lbl21txtrecdate.Text = "Received Date"
        '
        'txtrecdate
        '
        Me.txtrecdate.Location = New System.Drawing.Point(520, 323)
        Me.txtrecdate.Name = "txtrecdate"
        Me.txtrecdate.Size = New System.Drawing.Size(160, 20)
        Me.txtrecdate.TabIndex = 56
        '
        'lbl21DateTimePicker1rectime
        '
        Me.lbl21DateTimePicker1rectime.AutoSize = True
        Me.lbl21DateTimePicker1rectime.Location = New System.Drawing.Point(690, 309)
        Me.lbl21DateTimePicker1rectime.Name = "lbl21DateTimePicker1rectime"
        Me.lbl21DateTimePicker1rectime.Text = "Received Time"
        '
        'DateTimePicker1rectime
        '
        Me.DateTimePicker1rectime.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1rectime.Location = New System.Drawing.Point(690, 323)
        Me.DateTimePicker1rectime.Name = "DateTimePicker1rectime"
        Me.DateTimePicker1rectime.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1rectime.TabIndex = 57
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(860, 323)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox3.TabIndex = 58
        Me.CheckBox3.Text = "2nd Copy"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 353)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(160, 20)
        Me.Label11.TabIndex = 59
        Me.Label11.Text = ""
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(180, 353)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox4.TabIndex = 60
        Me.CheckBox4.Text = "More Details"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(350, 353)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 25)
        Me.Button8.TabIndex = 61
        Me.Button8.Text = "Button8"
        Me.Button8.Visible = False
        Me.Button8.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(520, 353)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox6.TabIndex = 62
        Me.CheckBox6.Text = "CheckBox6"
        Me.CheckBox6.Visible = False
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(690, 353)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton1.TabIndex = 63
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.Visible = False
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(860, 353)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton3.TabIndex = 64
        Me.RadioButton3.Text = "RadioButton3"
        Me.RadioButton3.Visible = False
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 1193)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 65
        '
        'DataGridView1fillreport
        '
        Me.DataGridView1fillreport.AllowUserToAddRows = False
        Me.DataGridView1fillreport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1fillreport.Location = New System.Drawing.Point(520, 1193)
        Me.DataGridView1fillreport.Name = "DataGridView1fillreport"
        Me.DataGridView1fillreport.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1fillreport.TabIndex = 66
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(10, 383)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 67
        Me.Button7.Text = "Open Test Booking Report"
        Me.Button7.Visible = False
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(180, 383)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 68
        Me.Button2.Text = "Button2"
        Me.Button2.Visible = False
        Me.Button2.UseVisualStyleBackColor = True
        '
        'testreportfindingsingle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 805)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.DataGridView1fillreport)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.DateTimePicker1rectime)
        Me.Controls.Add(Me.lbl21DateTimePicker1rectime)
        Me.Controls.Add(Me.txtrecdate)
        Me.Controls.Add(Me.lbl21txtrecdate)
        Me.Controls.Add(Me.DateTimePicker1reportime)
        Me.Controls.Add(Me.lbl21DateTimePicker1reportime)
        Me.Controls.Add(Me.lblcollectiontime)
        Me.Controls.Add(Me.txttitleprint)
        Me.Controls.Add(Me.lbl21txttitleprint)
        Me.Controls.Add(Me.chkonebyoneprint)
        Me.Controls.Add(Me.checktoactivehbper)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.chktestformopn)
        Me.Controls.Add(Me.chkqrcodeprint)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.txtpateintmob)
        Me.Controls.Add(Me.lbl21txtpateintmob)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.chkformulaon)
        Me.Controls.Add(Me.txtyearday)
        Me.Controls.Add(Me.lbl21txtyearday)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.chkremarksprintauto)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.txttimename)
        Me.Controls.Add(Me.lbl21txttimename)
        Me.Controls.Add(Me.chkadvanceprinton)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lbl21ComboBox1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.txtunitname)
        Me.Controls.Add(Me.lbl21txtunitname)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.cmbtestregnumber)
        Me.Controls.Add(Me.lbl21cmbtestregnumber)
        Me.Controls.Add(Me.chkupdate)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.txtgroupname)
        Me.Controls.Add(Me.lbl21txtgroupname)
        Me.Controls.Add(Me.cmbformatname)
        Me.Controls.Add(Me.lbl21cmbformatname)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.DataGridView1result)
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
        Me.Controls.Add(Me.txtgender)
        Me.Controls.Add(Me.lbl21txtgender)
        Me.Controls.Add(Me.txtrefby)
        Me.Controls.Add(Me.lbl21txtrefby)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.lbl21txtaddress)
        Me.Controls.Add(Me.txtcollectiondate)
        Me.Controls.Add(Me.lbl21txtcollectiondate)
        Me.Controls.Add(Me.txtreportdate)
        Me.Controls.Add(Me.lbl21txtreportdate)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.lblusermake)
        Me.Controls.Add(Me.chkremarksprint)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.txtmanualregno)
        Me.Controls.Add(Me.lbl21txtmanualregno)
        Me.Controls.Add(Me.txttestidno)
        Me.Controls.Add(Me.lbl21txttestidno)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.ComboBox3)
        Me.Name = "testreportfindingsingle"
        Me.Text = "testreportfindingsingle"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.DataGridView1selecttest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1result, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1fillreport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21txttestidno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmanualregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtreportdate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcollectiondate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrefby As System.Windows.Forms.Label
    Friend WithEvents lbl21txtgender As System.Windows.Forms.Label
    Friend WithEvents lbl21txtage As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpatient As System.Windows.Forms.Label
    Friend WithEvents lbl21txtentryno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txttestname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbformatname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtgroupname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtestregnumber As System.Windows.Forms.Label
    Friend WithEvents lbl21txtunitname As System.Windows.Forms.Label
    Friend WithEvents lbl21ComboBox1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txttimename As System.Windows.Forms.Label
    Friend WithEvents lbl21txtyearday As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpateintmob As System.Windows.Forms.Label
    Friend WithEvents lbl21txttitleprint As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1reportime As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrecdate As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1rectime As System.Windows.Forms.Label

    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents checktoactivehbper As System.Windows.Forms.CheckBox
    Friend WithEvents chkonebyoneprint As System.Windows.Forms.CheckBox
    Friend WithEvents txttitleprint As System.Windows.Forms.TextBox
    Friend WithEvents lblcollectiontime As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1reportime As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtrecdate As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1rectime As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1fillreport As System.Windows.Forms.DataGridView
    Friend WithEvents Button7 As System.Windows.Forms.Button
End Class
