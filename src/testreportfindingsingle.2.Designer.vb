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
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.chkremarksprint = New System.Windows.Forms.CheckBox()
        Me.lblusermake = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtreportdate = New System.Windows.Forms.TextBox()
        Me.txtcollectiondate = New System.Windows.Forms.TextBox()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.txtrefby = New System.Windows.Forms.TextBox()
        Me.txtgender = New System.Windows.Forms.TextBox()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.txtpatient = New System.Windows.Forms.TextBox()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.DataGridView1selecttest = New System.Windows.Forms.DataGridView()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.txttestname = New System.Windows.Forms.TextBox()
        Me.DataGridView1result = New System.Windows.Forms.DataGridView()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.cmbformatname = New System.Windows.Forms.ComboBox()
        Me.txtgroupname = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkupdate = New System.Windows.Forms.CheckBox()
        Me.cmbtestregnumber = New System.Windows.Forms.ComboBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.txtunitname = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.chkadvanceprinton = New System.Windows.Forms.CheckBox()
        Me.txttimename = New System.Windows.Forms.TextBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.chkremarksprintauto = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtyearday = New System.Windows.Forms.TextBox()
        Me.chkformulaon = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.txtpateintmob = New System.Windows.Forms.TextBox()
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
        Me.lblcollectiontime = New System.Windows.Forms.Label()
        Me.DateTimePicker1reportime = New System.Windows.Forms.DateTimePicker()
        Me.txtrecdate = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1rectime = New System.Windows.Forms.DateTimePicker()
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
        Me.ComboBox3.Location = New System.Drawing.Point(10, 8)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox3.TabIndex = 0
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(180, 8)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(160, 20)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Label18"
        '
        'txttestidno
        '
        Me.txttestidno.Location = New System.Drawing.Point(350, 8)
        Me.txttestidno.Name = "txttestidno"
        Me.txttestidno.Size = New System.Drawing.Size(160, 20)
        Me.txttestidno.TabIndex = 2
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(520, 8)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregno.TabIndex = 3
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(690, 8)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox9.TabIndex = 4
        Me.CheckBox9.Text = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(860, 8)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 5
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'chkremarksprint
        '
        Me.chkremarksprint.Location = New System.Drawing.Point(10, 38)
        Me.chkremarksprint.Name = "chkremarksprint"
        Me.chkremarksprint.Size = New System.Drawing.Size(160, 20)
        Me.chkremarksprint.TabIndex = 6
        Me.chkremarksprint.Text = "Remarksprint"
        Me.chkremarksprint.UseVisualStyleBackColor = True
        '
        'lblusermake
        '
        Me.lblusermake.Location = New System.Drawing.Point(180, 38)
        Me.lblusermake.Name = "lblusermake"
        Me.lblusermake.Size = New System.Drawing.Size(160, 20)
        Me.lblusermake.TabIndex = 7
        Me.lblusermake.Text = "Usermake"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(350, 38)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 8
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(10, 318)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.Text = "GroupBox1"
        '
        'txtreportdate
        '
        Me.txtreportdate.Location = New System.Drawing.Point(520, 38)
        Me.txtreportdate.Name = "txtreportdate"
        Me.txtreportdate.Size = New System.Drawing.Size(160, 20)
        Me.txtreportdate.TabIndex = 10
        '
        'txtcollectiondate
        '
        Me.txtcollectiondate.Location = New System.Drawing.Point(690, 38)
        Me.txtcollectiondate.Name = "txtcollectiondate"
        Me.txtcollectiondate.Size = New System.Drawing.Size(160, 20)
        Me.txtcollectiondate.TabIndex = 11
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(860, 38)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress.TabIndex = 12
        '
        'txtrefby
        '
        Me.txtrefby.Location = New System.Drawing.Point(10, 68)
        Me.txtrefby.Name = "txtrefby"
        Me.txtrefby.Size = New System.Drawing.Size(160, 20)
        Me.txtrefby.TabIndex = 13
        '
        'txtgender
        '
        Me.txtgender.Location = New System.Drawing.Point(180, 68)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(160, 20)
        Me.txtgender.TabIndex = 14
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(350, 68)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 15
        '
        'txtpatient
        '
        Me.txtpatient.Location = New System.Drawing.Point(520, 68)
        Me.txtpatient.Name = "txtpatient"
        Me.txtpatient.Size = New System.Drawing.Size(160, 20)
        Me.txtpatient.TabIndex = 16
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(690, 68)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(160, 20)
        Me.txtentryno.TabIndex = 17
        '
        'DataGridView1selecttest
        '
        Me.DataGridView1selecttest.AllowUserToAddRows = False
        Me.DataGridView1selecttest.ColumnCount = 3
        Me.DataGridView1selecttest.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1selecttest.Location = New System.Drawing.Point(350, 318)
        Me.DataGridView1selecttest.Name = "DataGridView1selecttest"
        Me.DataGridView1selecttest.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1selecttest.TabIndex = 18
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(860, 68)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 19
        '
        'txttestname
        '
        Me.txttestname.Location = New System.Drawing.Point(10, 98)
        Me.txttestname.Name = "txttestname"
        Me.txttestname.Size = New System.Drawing.Size(160, 20)
        Me.txttestname.TabIndex = 20
        '
        'DataGridView1result
        '
        Me.DataGridView1result.AllowUserToAddRows = False
        Me.DataGridView1result.ColumnCount = 23
        Me.DataGridView1result.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1result.Location = New System.Drawing.Point(10, 508)
        Me.DataGridView1result.Name = "DataGridView1result"
        Me.DataGridView1result.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1result.TabIndex = 21
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(180, 98)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 22
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(350, 98)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 23
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'cmbformatname
        '
        Me.cmbformatname.FormattingEnabled = True
        Me.cmbformatname.Location = New System.Drawing.Point(520, 98)
        Me.cmbformatname.Name = "cmbformatname"
        Me.cmbformatname.Size = New System.Drawing.Size(160, 21)
        Me.cmbformatname.TabIndex = 24
        '
        'txtgroupname
        '
        Me.txtgroupname.Location = New System.Drawing.Point(690, 98)
        Me.txtgroupname.Name = "txtgroupname"
        Me.txtgroupname.Size = New System.Drawing.Size(160, 20)
        Me.txtgroupname.TabIndex = 25
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(520, 508)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox3.TabIndex = 26
        Me.GroupBox3.Text = "GroupBox3"
        '
        'chkupdate
        '
        Me.chkupdate.Location = New System.Drawing.Point(860, 98)
        Me.chkupdate.Name = "chkupdate"
        Me.chkupdate.Size = New System.Drawing.Size(160, 20)
        Me.chkupdate.TabIndex = 27
        Me.chkupdate.Text = "Update"
        Me.chkupdate.UseVisualStyleBackColor = True
        '
        'cmbtestregnumber
        '
        Me.cmbtestregnumber.FormattingEnabled = True
        Me.cmbtestregnumber.Location = New System.Drawing.Point(10, 128)
        Me.cmbtestregnumber.Name = "cmbtestregnumber"
        Me.cmbtestregnumber.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestregnumber.TabIndex = 28
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(180, 128)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton2.TabIndex = 29
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'txtunitname
        '
        Me.txtunitname.Location = New System.Drawing.Point(350, 128)
        Me.txtunitname.Name = "txtunitname"
        Me.txtunitname.Size = New System.Drawing.Size(160, 20)
        Me.txtunitname.TabIndex = 30
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(10, 698)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox5.TabIndex = 31
        Me.GroupBox5.Text = "GroupBox5"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(520, 128)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 32
        '
        'chkadvanceprinton
        '
        Me.chkadvanceprinton.Location = New System.Drawing.Point(690, 128)
        Me.chkadvanceprinton.Name = "chkadvanceprinton"
        Me.chkadvanceprinton.Size = New System.Drawing.Size(160, 20)
        Me.chkadvanceprinton.TabIndex = 33
        Me.chkadvanceprinton.Text = "Advanceprinton"
        Me.chkadvanceprinton.UseVisualStyleBackColor = True
        '
        'txttimename
        '
        Me.txttimename.Location = New System.Drawing.Point(860, 128)
        Me.txttimename.Name = "txttimename"
        Me.txttimename.Size = New System.Drawing.Size(160, 20)
        Me.txttimename.TabIndex = 34
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnCount = 7
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(350, 698)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView2.TabIndex = 35
        '
        'chkremarksprintauto
        '
        Me.chkremarksprintauto.Location = New System.Drawing.Point(10, 158)
        Me.chkremarksprintauto.Name = "chkremarksprintauto"
        Me.chkremarksprintauto.Size = New System.Drawing.Size(160, 20)
        Me.chkremarksprintauto.TabIndex = 36
        Me.chkremarksprintauto.Text = "Remarksprintauto"
        Me.chkremarksprintauto.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(180, 158)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 37
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtyearday
        '
        Me.txtyearday.Location = New System.Drawing.Point(350, 158)
        Me.txtyearday.Name = "txtyearday"
        Me.txtyearday.Size = New System.Drawing.Size(160, 20)
        Me.txtyearday.TabIndex = 38
        '
        'chkformulaon
        '
        Me.chkformulaon.Location = New System.Drawing.Point(520, 158)
        Me.chkformulaon.Name = "chkformulaon"
        Me.chkformulaon.Size = New System.Drawing.Size(160, 20)
        Me.chkformulaon.TabIndex = 39
        Me.chkformulaon.Text = "Formulaon"
        Me.chkformulaon.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(10, 888)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox6.TabIndex = 40
        Me.GroupBox6.Text = "GroupBox6"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(690, 158)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox2.TabIndex = 41
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(350, 888)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox1.TabIndex = 42
        '
        'txtpateintmob
        '
        Me.txtpateintmob.Location = New System.Drawing.Point(860, 158)
        Me.txtpateintmob.Name = "txtpateintmob"
        Me.txtpateintmob.Size = New System.Drawing.Size(160, 20)
        Me.txtpateintmob.TabIndex = 43
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(10, 188)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 44
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(690, 888)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox2.TabIndex = 45
        Me.GroupBox2.Text = "GroupBox2"
        '
        'chkqrcodeprint
        '
        Me.chkqrcodeprint.Location = New System.Drawing.Point(180, 188)
        Me.chkqrcodeprint.Name = "chkqrcodeprint"
        Me.chkqrcodeprint.Size = New System.Drawing.Size(160, 20)
        Me.chkqrcodeprint.TabIndex = 46
        Me.chkqrcodeprint.Text = "Qrcodeprint"
        Me.chkqrcodeprint.UseVisualStyleBackColor = True
        '
        'chktestformopn
        '
        Me.chktestformopn.Location = New System.Drawing.Point(350, 188)
        Me.chktestformopn.Name = "chktestformopn"
        Me.chktestformopn.Size = New System.Drawing.Size(160, 20)
        Me.chktestformopn.TabIndex = 47
        Me.chktestformopn.Text = "Testformopn"
        Me.chktestformopn.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(10, 988)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox7.TabIndex = 48
        Me.GroupBox7.Text = "GroupBox7"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(350, 988)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox2.TabIndex = 49
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(520, 188)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(160, 20)
        Me.TextBox3.TabIndex = 50
        '
        'checktoactivehbper
        '
        Me.checktoactivehbper.Location = New System.Drawing.Point(690, 188)
        Me.checktoactivehbper.Name = "checktoactivehbper"
        Me.checktoactivehbper.Size = New System.Drawing.Size(160, 20)
        Me.checktoactivehbper.TabIndex = 51
        Me.checktoactivehbper.Text = "checktoactivehbper"
        Me.checktoactivehbper.UseVisualStyleBackColor = True
        '
        'chkonebyoneprint
        '
        Me.chkonebyoneprint.Location = New System.Drawing.Point(860, 188)
        Me.chkonebyoneprint.Name = "chkonebyoneprint"
        Me.chkonebyoneprint.Size = New System.Drawing.Size(160, 20)
        Me.chkonebyoneprint.TabIndex = 52
        Me.chkonebyoneprint.Text = "Onebyoneprint"
        Me.chkonebyoneprint.UseVisualStyleBackColor = True
        '
        'txttitleprint
        '
        Me.txttitleprint.Location = New System.Drawing.Point(10, 218)
        Me.txttitleprint.Name = "txttitleprint"
        Me.txttitleprint.Size = New System.Drawing.Size(160, 20)
        Me.txttitleprint.TabIndex = 53
        '
        'lblcollectiontime
        '
        Me.lblcollectiontime.Location = New System.Drawing.Point(180, 218)
        Me.lblcollectiontime.Name = "lblcollectiontime"
        Me.lblcollectiontime.Size = New System.Drawing.Size(160, 20)
        Me.lblcollectiontime.TabIndex = 54
        Me.lblcollectiontime.Text = "Collectiontime"
        '
        'DateTimePicker1reportime
        '
        Me.DateTimePicker1reportime.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1reportime.Location = New System.Drawing.Point(350, 218)
        Me.DateTimePicker1reportime.Name = "DateTimePicker1reportime"
        Me.DateTimePicker1reportime.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1reportime.TabIndex = 55
        '
        'txtrecdate
        '
        Me.txtrecdate.Location = New System.Drawing.Point(520, 218)
        Me.txtrecdate.Name = "txtrecdate"
        Me.txtrecdate.Size = New System.Drawing.Size(160, 20)
        Me.txtrecdate.TabIndex = 56
        '
        'DateTimePicker1rectime
        '
        Me.DateTimePicker1rectime.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1rectime.Location = New System.Drawing.Point(690, 218)
        Me.DateTimePicker1rectime.Name = "DateTimePicker1rectime"
        Me.DateTimePicker1rectime.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1rectime.TabIndex = 57
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(860, 218)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox3.TabIndex = 58
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 248)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(160, 20)
        Me.Label11.TabIndex = 59
        Me.Label11.Text = "Label11"
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(180, 248)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox4.TabIndex = 60
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(350, 248)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 25)
        Me.Button8.TabIndex = 61
        Me.Button8.Text = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(520, 248)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox6.TabIndex = 62
        Me.CheckBox6.Text = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(690, 248)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton1.TabIndex = 63
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(860, 248)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(160, 20)
        Me.RadioButton3.TabIndex = 64
        Me.RadioButton3.Text = "RadioButton3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 1088)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 65
        '
        'DataGridView1fillreport
        '
        Me.DataGridView1fillreport.AllowUserToAddRows = False
        Me.DataGridView1fillreport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1fillreport.Location = New System.Drawing.Point(520, 1088)
        Me.DataGridView1fillreport.Name = "DataGridView1fillreport"
        Me.DataGridView1fillreport.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1fillreport.TabIndex = 66
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(10, 278)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 67
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(180, 278)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 68
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'testreportfindingsingle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 700)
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
        Me.Controls.Add(Me.txtrecdate)
        Me.Controls.Add(Me.DateTimePicker1reportime)
        Me.Controls.Add(Me.lblcollectiontime)
        Me.Controls.Add(Me.txttitleprint)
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
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.chkformulaon)
        Me.Controls.Add(Me.txtyearday)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.chkremarksprintauto)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.txttimename)
        Me.Controls.Add(Me.chkadvanceprinton)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.txtunitname)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.cmbtestregnumber)
        Me.Controls.Add(Me.chkupdate)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.txtgroupname)
        Me.Controls.Add(Me.cmbformatname)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.DataGridView1result)
        Me.Controls.Add(Me.txttestname)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.DataGridView1selecttest)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.txtpatient)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.txtgender)
        Me.Controls.Add(Me.txtrefby)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.txtcollectiondate)
        Me.Controls.Add(Me.txtreportdate)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.lblusermake)
        Me.Controls.Add(Me.chkremarksprint)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.txtmanualregno)
        Me.Controls.Add(Me.txttestidno)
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
