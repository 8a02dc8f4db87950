Partial Class testname
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txttestnet = New System.Windows.Forms.TextBox()
        Me.lbl21txttestnet = New System.Windows.Forms.Label()
        Me.cmbtesttax = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtesttax = New System.Windows.Forms.Label()
        Me.txttestcharge = New System.Windows.Forms.TextBox()
        Me.lbl21txttestcharge = New System.Windows.Forms.Label()
        Me.txttestcode = New System.Windows.Forms.TextBox()
        Me.lbl21txttestcode = New System.Windows.Forms.Label()
        Me.txttestname = New System.Windows.Forms.TextBox()
        Me.lbl21txttestname = New System.Windows.Forms.Label()
        Me.cmbtestgroup = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtestgroup = New System.Windows.Forms.Label()
        Me.txttestid = New System.Windows.Forms.TextBox()
        Me.lbl21txttestid = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txttestnameedit = New System.Windows.Forms.TextBox()
        Me.lbl21txttestnameedit = New System.Windows.Forms.Label()
        Me.cmbtestnameedit = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtestnameedit = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.txtnetcostedit = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetcostedit = New System.Windows.Forms.Label()
        Me.cmbtaxedit = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtaxedit = New System.Windows.Forms.Label()
        Me.txttestchargeedit = New System.Windows.Forms.TextBox()
        Me.lbl21txttestchargeedit = New System.Windows.Forms.Label()
        Me.txtcodeedit = New System.Windows.Forms.TextBox()
        Me.lbl21txtcodeedit = New System.Windows.Forms.Label()
        Me.cmbgroupedit = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbgroupedit = New System.Windows.Forms.Label()
        Me.txttestidedit = New System.Windows.Forms.TextBox()
        Me.lbl21txttestidedit = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.DataGridView1testname = New System.Windows.Forms.DataGridView()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.cmbtestnamedelete = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtestnamedelete = New System.Windows.Forms.Label()
        Me.txtidnodelete = New System.Windows.Forms.TextBox()
        Me.lbl21txtidnodelete = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmbtestheading = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtestheading = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cmbtestheadingedit = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtestheadingedit = New System.Windows.Forms.Label()
        Me.DataGridView1testnormalvalue = New System.Windows.Forms.DataGridView()
        Me.DataGridView1normalvalueedit = New System.Windows.Forms.DataGridView()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.productpic = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.chkbold = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.txtremarks = New System.Windows.Forms.RichTextBox()
        Me.txtremarksedit = New System.Windows.Forms.RichTextBox()
        Me.cmbunitname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbunitname = New System.Windows.Forms.Label()
        Me.cmbupperrange = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbupperrange = New System.Windows.Forms.Label()
        Me.cmblowerrange = New System.Windows.Forms.ComboBox()
        Me.lbl21cmblowerrange = New System.Windows.Forms.Label()
        Me.cmbnormalrange = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbnormalrange = New System.Windows.Forms.Label()
        Me.cmbparameter = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbparameter = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox3 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox7 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox6 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox5 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox4 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox2 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox9 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox3 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox10 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox4 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Column20 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmbedittestname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbedittestname = New System.Windows.Forms.Label()
        Me.txttextname = New System.Windows.Forms.TextBox()
        Me.lbl21txttextname = New System.Windows.Forms.Label()
        Me.txttexscharge = New System.Windows.Forms.TextBox()
        Me.lbl21txttexscharge = New System.Windows.Forms.Label()
        Me.txtedittestname = New System.Windows.Forms.TextBox()
        Me.lbl21txtedittestname = New System.Windows.Forms.Label()
        Me.cmbeditgroup = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbeditgroup = New System.Windows.Forms.Label()
        Me.txteditcode = New System.Windows.Forms.TextBox()
        Me.lbl21txteditcode = New System.Windows.Forms.Label()
        Me.txteditcharge = New System.Windows.Forms.TextBox()
        Me.lbl21txteditcharge = New System.Windows.Forms.Label()
        Me.cmbedittax = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbedittax = New System.Windows.Forms.Label()
        Me.txteditnet = New System.Windows.Forms.TextBox()
        Me.lbl21txteditnet = New System.Windows.Forms.Label()
        Me.txteditid = New System.Windows.Forms.TextBox()
        Me.lbl21txteditid = New System.Windows.Forms.Label()
        Me.TextBox22aa = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox22aa = New System.Windows.Forms.Label()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.cmbnameof = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbnameof = New System.Windows.Forms.Label()
        Me.cmbnameofedit = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbnameofedit = New System.Windows.Forms.Label()
        Me.chkzeroparameterprint = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        CType(Me.DataGridView1testname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1testnormalvalue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1normalvalueedit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.productpic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(492, 154)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(10, 23)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(180, 23)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Save Test"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lbl21txttestnet
        '
        Me.lbl21txttestnet.AutoSize = True
        Me.lbl21txttestnet.Location = New System.Drawing.Point(350, 9)
        Me.lbl21txttestnet.Name = "lbl21txttestnet"
        Me.lbl21txttestnet.Text = "Test Net"
        '
        'txttestnet
        '
        Me.txttestnet.Location = New System.Drawing.Point(350, 23)
        Me.txttestnet.Name = "txttestnet"
        Me.txttestnet.Size = New System.Drawing.Size(160, 20)
        Me.txttestnet.TabIndex = 3
        '
        'lbl21cmbtesttax
        '
        Me.lbl21cmbtesttax.AutoSize = True
        Me.lbl21cmbtesttax.Location = New System.Drawing.Point(520, 9)
        Me.lbl21cmbtesttax.Name = "lbl21cmbtesttax"
        Me.lbl21cmbtesttax.Text = "Test Tax"
        '
        'cmbtesttax
        '
        Me.cmbtesttax.FormattingEnabled = True
        Me.cmbtesttax.Location = New System.Drawing.Point(520, 23)
        Me.cmbtesttax.Name = "cmbtesttax"
        Me.cmbtesttax.Size = New System.Drawing.Size(160, 21)
        Me.cmbtesttax.TabIndex = 4
        Me.cmbtesttax.Text = "0"
        '
        'lbl21txttestcharge
        '
        Me.lbl21txttestcharge.AutoSize = True
        Me.lbl21txttestcharge.Location = New System.Drawing.Point(690, 9)
        Me.lbl21txttestcharge.Name = "lbl21txttestcharge"
        Me.lbl21txttestcharge.Text = "Test Charge"
        '
        'txttestcharge
        '
        Me.txttestcharge.Location = New System.Drawing.Point(690, 23)
        Me.txttestcharge.Name = "txttestcharge"
        Me.txttestcharge.Size = New System.Drawing.Size(160, 20)
        Me.txttestcharge.TabIndex = 5
        Me.txttestcharge.Text = "0"
        '
        'lbl21txttestcode
        '
        Me.lbl21txttestcode.AutoSize = True
        Me.lbl21txttestcode.Location = New System.Drawing.Point(860, 9)
        Me.lbl21txttestcode.Name = "lbl21txttestcode"
        Me.lbl21txttestcode.Text = "Test Code"
        '
        'txttestcode
        '
        Me.txttestcode.Location = New System.Drawing.Point(860, 23)
        Me.txttestcode.Name = "txttestcode"
        Me.txttestcode.Size = New System.Drawing.Size(160, 20)
        Me.txttestcode.TabIndex = 6
        '
        'lbl21txttestname
        '
        Me.lbl21txttestname.AutoSize = True
        Me.lbl21txttestname.Location = New System.Drawing.Point(10, 54)
        Me.lbl21txttestname.Name = "lbl21txttestname"
        Me.lbl21txttestname.Text = "New Test Name"
        '
        'txttestname
        '
        Me.txttestname.Location = New System.Drawing.Point(10, 68)
        Me.txttestname.Name = "txttestname"
        Me.txttestname.Size = New System.Drawing.Size(160, 20)
        Me.txttestname.TabIndex = 7
        '
        'lbl21cmbtestgroup
        '
        Me.lbl21cmbtestgroup.AutoSize = True
        Me.lbl21cmbtestgroup.Location = New System.Drawing.Point(180, 54)
        Me.lbl21cmbtestgroup.Name = "lbl21cmbtestgroup"
        Me.lbl21cmbtestgroup.Text = "Test Group"
        '
        'cmbtestgroup
        '
        Me.cmbtestgroup.FormattingEnabled = True
        Me.cmbtestgroup.Location = New System.Drawing.Point(180, 68)
        Me.cmbtestgroup.Name = "cmbtestgroup"
        Me.cmbtestgroup.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestgroup.TabIndex = 8
        '
        'lbl21txttestid
        '
        Me.lbl21txttestid.AutoSize = True
        Me.lbl21txttestid.Location = New System.Drawing.Point(350, 54)
        Me.lbl21txttestid.Name = "lbl21txttestid"
        Me.lbl21txttestid.Text = "New Test Id"
        '
        'txttestid
        '
        Me.txttestid.Location = New System.Drawing.Point(350, 68)
        Me.txttestid.Name = "txttestid"
        Me.txttestid.Size = New System.Drawing.Size(160, 20)
        Me.txttestid.TabIndex = 9
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(492, 154)
        Me.TabPage2.TabIndex = 10
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'lbl21txttestnameedit
        '
        Me.lbl21txttestnameedit.AutoSize = True
        Me.lbl21txttestnameedit.Location = New System.Drawing.Point(520, 54)
        Me.lbl21txttestnameedit.Name = "lbl21txttestnameedit"
        Me.lbl21txttestnameedit.Text = "Edited Test Name"
        '
        'txttestnameedit
        '
        Me.txttestnameedit.Location = New System.Drawing.Point(520, 68)
        Me.txttestnameedit.Name = "txttestnameedit"
        Me.txttestnameedit.Size = New System.Drawing.Size(160, 20)
        Me.txttestnameedit.TabIndex = 11
        '
        'lbl21cmbtestnameedit
        '
        Me.lbl21cmbtestnameedit.AutoSize = True
        Me.lbl21cmbtestnameedit.Location = New System.Drawing.Point(690, 54)
        Me.lbl21cmbtestnameedit.Name = "lbl21cmbtestnameedit"
        Me.lbl21cmbtestnameedit.Text = "Test to Edit"
        '
        'cmbtestnameedit
        '
        Me.cmbtestnameedit.FormattingEnabled = True
        Me.cmbtestnameedit.Location = New System.Drawing.Point(690, 68)
        Me.cmbtestnameedit.Name = "cmbtestnameedit"
        Me.cmbtestnameedit.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestnameedit.TabIndex = 12
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(860, 68)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 13
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(10, 113)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 14
        Me.Button4.Text = "Update Test"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'lbl21txtnetcostedit
        '
        Me.lbl21txtnetcostedit.AutoSize = True
        Me.lbl21txtnetcostedit.Location = New System.Drawing.Point(180, 99)
        Me.lbl21txtnetcostedit.Name = "lbl21txtnetcostedit"
        Me.lbl21txtnetcostedit.Text = "Net Test Cost"
        '
        'txtnetcostedit
        '
        Me.txtnetcostedit.Location = New System.Drawing.Point(180, 113)
        Me.txtnetcostedit.Name = "txtnetcostedit"
        Me.txtnetcostedit.Size = New System.Drawing.Size(160, 20)
        Me.txtnetcostedit.TabIndex = 15
        '
        'lbl21cmbtaxedit
        '
        Me.lbl21cmbtaxedit.AutoSize = True
        Me.lbl21cmbtaxedit.Location = New System.Drawing.Point(350, 99)
        Me.lbl21cmbtaxedit.Name = "lbl21cmbtaxedit"
        Me.lbl21cmbtaxedit.Text = "Tax Edit"
        '
        'cmbtaxedit
        '
        Me.cmbtaxedit.FormattingEnabled = True
        Me.cmbtaxedit.Location = New System.Drawing.Point(350, 113)
        Me.cmbtaxedit.Name = "cmbtaxedit"
        Me.cmbtaxedit.Size = New System.Drawing.Size(160, 21)
        Me.cmbtaxedit.TabIndex = 16
        '
        'lbl21txttestchargeedit
        '
        Me.lbl21txttestchargeedit.AutoSize = True
        Me.lbl21txttestchargeedit.Location = New System.Drawing.Point(520, 99)
        Me.lbl21txttestchargeedit.Name = "lbl21txttestchargeedit"
        Me.lbl21txttestchargeedit.Text = "Test Charge"
        '
        'txttestchargeedit
        '
        Me.txttestchargeedit.Location = New System.Drawing.Point(520, 113)
        Me.txttestchargeedit.Name = "txttestchargeedit"
        Me.txttestchargeedit.Size = New System.Drawing.Size(160, 20)
        Me.txttestchargeedit.TabIndex = 17
        '
        'lbl21txtcodeedit
        '
        Me.lbl21txtcodeedit.AutoSize = True
        Me.lbl21txtcodeedit.Location = New System.Drawing.Point(690, 99)
        Me.lbl21txtcodeedit.Name = "lbl21txtcodeedit"
        Me.lbl21txtcodeedit.Text = "Code Of Test"
        '
        'txtcodeedit
        '
        Me.txtcodeedit.Location = New System.Drawing.Point(690, 113)
        Me.txtcodeedit.Name = "txtcodeedit"
        Me.txtcodeedit.Size = New System.Drawing.Size(160, 20)
        Me.txtcodeedit.TabIndex = 18
        '
        'lbl21cmbgroupedit
        '
        Me.lbl21cmbgroupedit.AutoSize = True
        Me.lbl21cmbgroupedit.Location = New System.Drawing.Point(860, 99)
        Me.lbl21cmbgroupedit.Name = "lbl21cmbgroupedit"
        Me.lbl21cmbgroupedit.Text = "Test Group"
        '
        'cmbgroupedit
        '
        Me.cmbgroupedit.FormattingEnabled = True
        Me.cmbgroupedit.Location = New System.Drawing.Point(860, 113)
        Me.cmbgroupedit.Name = "cmbgroupedit"
        Me.cmbgroupedit.Size = New System.Drawing.Size(160, 21)
        Me.cmbgroupedit.TabIndex = 19
        '
        'lbl21txttestidedit
        '
        Me.lbl21txttestidedit.AutoSize = True
        Me.lbl21txttestidedit.Location = New System.Drawing.Point(10, 144)
        Me.lbl21txttestidedit.Name = "lbl21txttestidedit"
        Me.lbl21txttestidedit.Text = "Edit Test Id"
        '
        'txttestidedit
        '
        Me.txttestidedit.Location = New System.Drawing.Point(10, 158)
        Me.txttestidedit.Name = "txttestidedit"
        Me.txttestidedit.Size = New System.Drawing.Size(160, 20)
        Me.txttestidedit.TabIndex = 20
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(180, 158)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(160, 20)
        Me.Label20.TabIndex = 21
        Me.Label20.Text = ""
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(350, 158)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(160, 20)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = ""
        '
        'DataGridView1testname
        '
        Me.DataGridView1testname.AllowUserToAddRows = False
        Me.DataGridView1testname.ColumnCount = 2
        Me.DataGridView1testname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1testname.Location = New System.Drawing.Point(10, 633)
        Me.DataGridView1testname.Name = "DataGridView1testname"
        Me.DataGridView1testname.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1testname.TabIndex = 23
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(520, 158)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 24
        Me.Button5.Text = "Close"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(690, 158)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 25
        Me.Button6.Text = "Delete Test"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'lbl21cmbtestnamedelete
        '
        Me.lbl21cmbtestnamedelete.AutoSize = True
        Me.lbl21cmbtestnamedelete.Location = New System.Drawing.Point(860, 144)
        Me.lbl21cmbtestnamedelete.Name = "lbl21cmbtestnamedelete"
        Me.lbl21cmbtestnamedelete.Text = "Test to Delete"
        '
        'cmbtestnamedelete
        '
        Me.cmbtestnamedelete.FormattingEnabled = True
        Me.cmbtestnamedelete.Location = New System.Drawing.Point(860, 158)
        Me.cmbtestnamedelete.Name = "cmbtestnamedelete"
        Me.cmbtestnamedelete.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestnamedelete.TabIndex = 26
        '
        'lbl21txtidnodelete
        '
        Me.lbl21txtidnodelete.AutoSize = True
        Me.lbl21txtidnodelete.Location = New System.Drawing.Point(10, 189)
        Me.lbl21txtidnodelete.Name = "lbl21txtidnodelete"
        Me.lbl21txtidnodelete.Text = "Delete Test Id"
        '
        'txtidnodelete
        '
        Me.txtidnodelete.Location = New System.Drawing.Point(10, 203)
        Me.txtidnodelete.Name = "txtidnodelete"
        Me.txtidnodelete.Size = New System.Drawing.Size(160, 20)
        Me.txtidnodelete.TabIndex = 27
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(180, 203)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 20)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = ""
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(350, 203)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(160, 20)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(520, 633)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(10, 823)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox2.TabIndex = 31
        Me.GroupBox2.Text = "Zero Parameters"
        '
        'lbl21cmbtestheading
        '
        Me.lbl21cmbtestheading.AutoSize = True
        Me.lbl21cmbtestheading.Location = New System.Drawing.Point(520, 189)
        Me.lbl21cmbtestheading.Name = "lbl21cmbtestheading"
        Me.lbl21cmbtestheading.Text = "Heading"
        '
        'cmbtestheading
        '
        Me.cmbtestheading.FormattingEnabled = True
        Me.cmbtestheading.Location = New System.Drawing.Point(520, 203)
        Me.cmbtestheading.Name = "cmbtestheading"
        Me.cmbtestheading.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestheading.TabIndex = 32
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(690, 203)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(160, 20)
        Me.Label28.TabIndex = 33
        Me.Label28.Text = "Label28"
        Me.Label28.Visible = False
        '
        'lbl21cmbtestheadingedit
        '
        Me.lbl21cmbtestheadingedit.AutoSize = True
        Me.lbl21cmbtestheadingedit.Location = New System.Drawing.Point(860, 189)
        Me.lbl21cmbtestheadingedit.Name = "lbl21cmbtestheadingedit"
        Me.lbl21cmbtestheadingedit.Text = "Test Heading Edit"
        '
        'cmbtestheadingedit
        '
        Me.cmbtestheadingedit.FormattingEnabled = True
        Me.cmbtestheadingedit.Location = New System.Drawing.Point(860, 203)
        Me.cmbtestheadingedit.Name = "cmbtestheadingedit"
        Me.cmbtestheadingedit.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestheadingedit.TabIndex = 34
        '
        'DataGridView1testnormalvalue
        '
        Me.DataGridView1testnormalvalue.AllowUserToAddRows = False
        Me.DataGridView1testnormalvalue.ColumnCount = 11
        Me.DataGridView1testnormalvalue.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1testnormalvalue.Location = New System.Drawing.Point(350, 823)
        Me.DataGridView1testnormalvalue.Name = "DataGridView1testnormalvalue"
        Me.DataGridView1testnormalvalue.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1testnormalvalue.TabIndex = 35
        '
        'DataGridView1normalvalueedit
        '
        Me.DataGridView1normalvalueedit.AllowUserToAddRows = False
        Me.DataGridView1normalvalueedit.ColumnCount = 11
        Me.DataGridView1normalvalueedit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1normalvalueedit.Location = New System.Drawing.Point(10, 1013)
        Me.DataGridView1normalvalueedit.Name = "DataGridView1normalvalueedit"
        Me.DataGridView1normalvalueedit.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1normalvalueedit.TabIndex = 36
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(10, 233)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 37
        Me.Button7.Text = "Add Heading"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'productpic
        '
        Me.productpic.Location = New System.Drawing.Point(520, 1013)
        Me.productpic.Name = "productpic"
        Me.productpic.Size = New System.Drawing.Size(160, 120)
        Me.productpic.TabIndex = 38
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(690, 1013)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 120)
        Me.PictureBox1.TabIndex = 39
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(180, 233)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 25)
        Me.Button8.TabIndex = 40
        Me.Button8.Text = "Add Parameter"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(350, 233)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(160, 20)
        Me.Label12.TabIndex = 41
        Me.Label12.Text = "Label12"
        Me.Label12.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(520, 233)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1.TabIndex = 42
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(690, 233)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 43
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(860, 233)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(160, 25)
        Me.Button9.TabIndex = 44
        Me.Button9.Text = "Check Data"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(10, 278)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(160, 25)
        Me.Button10.TabIndex = 45
        Me.Button10.Text = "Check Data"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'chkbold
        '
        Me.chkbold.Location = New System.Drawing.Point(180, 278)
        Me.chkbold.Name = "chkbold"
        Me.chkbold.Size = New System.Drawing.Size(160, 20)
        Me.chkbold.TabIndex = 46
        Me.chkbold.Text = "Bold"
        Me.chkbold.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(350, 278)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 47
        Me.CheckBox1.Text = "Bold"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(10, 1203)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(330, 90)
        Me.txtremarks.TabIndex = 48
        '
        'txtremarksedit
        '
        Me.txtremarksedit.Location = New System.Drawing.Point(350, 1203)
        Me.txtremarksedit.Name = "txtremarksedit"
        Me.txtremarksedit.Size = New System.Drawing.Size(330, 90)
        Me.txtremarksedit.TabIndex = 49
        '
        'lbl21cmbunitname
        '
        Me.lbl21cmbunitname.AutoSize = True
        Me.lbl21cmbunitname.Location = New System.Drawing.Point(520, 264)
        Me.lbl21cmbunitname.Name = "lbl21cmbunitname"
        Me.lbl21cmbunitname.Text = "Unit Name"
        '
        'cmbunitname
        '
        Me.cmbunitname.FormattingEnabled = True
        Me.cmbunitname.Location = New System.Drawing.Point(520, 278)
        Me.cmbunitname.Name = "cmbunitname"
        Me.cmbunitname.Size = New System.Drawing.Size(160, 21)
        Me.cmbunitname.TabIndex = 50
        '
        'lbl21cmbupperrange
        '
        Me.lbl21cmbupperrange.AutoSize = True
        Me.lbl21cmbupperrange.Location = New System.Drawing.Point(690, 264)
        Me.lbl21cmbupperrange.Name = "lbl21cmbupperrange"
        Me.lbl21cmbupperrange.Text = "Upper Range"
        '
        'cmbupperrange
        '
        Me.cmbupperrange.FormattingEnabled = True
        Me.cmbupperrange.Location = New System.Drawing.Point(690, 278)
        Me.cmbupperrange.Name = "cmbupperrange"
        Me.cmbupperrange.Size = New System.Drawing.Size(160, 21)
        Me.cmbupperrange.TabIndex = 51
        '
        'lbl21cmblowerrange
        '
        Me.lbl21cmblowerrange.AutoSize = True
        Me.lbl21cmblowerrange.Location = New System.Drawing.Point(860, 264)
        Me.lbl21cmblowerrange.Name = "lbl21cmblowerrange"
        Me.lbl21cmblowerrange.Text = "Lower Range"
        '
        'cmblowerrange
        '
        Me.cmblowerrange.FormattingEnabled = True
        Me.cmblowerrange.Location = New System.Drawing.Point(860, 278)
        Me.cmblowerrange.Name = "cmblowerrange"
        Me.cmblowerrange.Size = New System.Drawing.Size(160, 21)
        Me.cmblowerrange.TabIndex = 52
        '
        'lbl21cmbnormalrange
        '
        Me.lbl21cmbnormalrange.AutoSize = True
        Me.lbl21cmbnormalrange.Location = New System.Drawing.Point(10, 309)
        Me.lbl21cmbnormalrange.Name = "lbl21cmbnormalrange"
        Me.lbl21cmbnormalrange.Text = "Normal Range"
        '
        'cmbnormalrange
        '
        Me.cmbnormalrange.FormattingEnabled = True
        Me.cmbnormalrange.Location = New System.Drawing.Point(10, 323)
        Me.cmbnormalrange.Name = "cmbnormalrange"
        Me.cmbnormalrange.Size = New System.Drawing.Size(160, 21)
        Me.cmbnormalrange.TabIndex = 53
        '
        'lbl21cmbparameter
        '
        Me.lbl21cmbparameter.AutoSize = True
        Me.lbl21cmbparameter.Location = New System.Drawing.Point(180, 309)
        Me.lbl21cmbparameter.Name = "lbl21cmbparameter"
        Me.lbl21cmbparameter.Text = "Parameter"
        '
        'cmbparameter
        '
        Me.cmbparameter.FormattingEnabled = True
        Me.cmbparameter.Location = New System.Drawing.Point(180, 323)
        Me.cmbparameter.Name = "cmbparameter"
        Me.cmbparameter.Size = New System.Drawing.Size(160, 21)
        Me.cmbparameter.TabIndex = 54
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(350, 323)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(160, 25)
        Me.Button11.TabIndex = 55
        Me.Button11.Text = "Parameter Details"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(520, 323)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(160, 25)
        Me.Button12.TabIndex = 56
        Me.Button12.Text = "Parameter Details"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'lbl21TextBox3
        '
        Me.lbl21TextBox3.AutoSize = True
        Me.lbl21TextBox3.Location = New System.Drawing.Point(690, 309)
        Me.lbl21TextBox3.Name = "lbl21TextBox3"
        Me.lbl21TextBox3.Text = "Serial No"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(690, 323)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(160, 20)
        Me.TextBox3.TabIndex = 57
        '
        'lbl21TextBox7
        '
        Me.lbl21TextBox7.AutoSize = True
        Me.lbl21TextBox7.Location = New System.Drawing.Point(860, 309)
        Me.lbl21TextBox7.Name = "lbl21TextBox7"
        Me.lbl21TextBox7.Text = "Upper Range"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(860, 323)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(160, 20)
        Me.TextBox7.TabIndex = 58
        '
        'lbl21TextBox6
        '
        Me.lbl21TextBox6.AutoSize = True
        Me.lbl21TextBox6.Location = New System.Drawing.Point(10, 354)
        Me.lbl21TextBox6.Name = "lbl21TextBox6"
        Me.lbl21TextBox6.Text = "Lower Range"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(10, 368)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(160, 20)
        Me.TextBox6.TabIndex = 59
        '
        'lbl21TextBox5
        '
        Me.lbl21TextBox5.AutoSize = True
        Me.lbl21TextBox5.Location = New System.Drawing.Point(180, 354)
        Me.lbl21TextBox5.Name = "lbl21TextBox5"
        Me.lbl21TextBox5.Text = "Normal Range"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(180, 368)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(160, 20)
        Me.TextBox5.TabIndex = 60
        '
        'lbl21TextBox4
        '
        Me.lbl21TextBox4.AutoSize = True
        Me.lbl21TextBox4.Location = New System.Drawing.Point(350, 354)
        Me.lbl21TextBox4.Name = "lbl21TextBox4"
        Me.lbl21TextBox4.Text = "Parameter"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(350, 368)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(160, 20)
        Me.TextBox4.TabIndex = 61
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(520, 368)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(160, 20)
        Me.TextBox8.TabIndex = 62
        Me.TextBox8.Visible = False
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(690, 368)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(160, 25)
        Me.Button13.TabIndex = 63
        Me.Button13.Text = "Add Parameter"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'lbl21ComboBox2
        '
        Me.lbl21ComboBox2.AutoSize = True
        Me.lbl21ComboBox2.Location = New System.Drawing.Point(860, 354)
        Me.lbl21ComboBox2.Name = "lbl21ComboBox2"
        Me.lbl21ComboBox2.Text = "Parameter Name"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(860, 368)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox2.TabIndex = 64
        '
        'lbl21ComboBox1
        '
        Me.lbl21ComboBox1.AutoSize = True
        Me.lbl21ComboBox1.Location = New System.Drawing.Point(10, 399)
        Me.lbl21ComboBox1.Name = "lbl21ComboBox1"
        Me.lbl21ComboBox1.Text = "Parameter Test Name"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(10, 413)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 65
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column20, Me.Column22, Me.Column21, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Column3, Me.Column5, Me.Column4, Me.Column8, Me.Column9, Me.Column13, Me.Column14, Me.Column16, Me.Column17, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.Column7, Me.Column6, Me.Column10, Me.Column11, Me.Column12, Me.Column15, Me.Column18, Me.Column19, Me.Column1, Me.Column2})
        Me.DataGridView1.Location = New System.Drawing.Point(10, 1303)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 66
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(180, 413)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(160, 25)
        Me.Button16.TabIndex = 67
        Me.Button16.Text = "Delete Zero Parameter"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(350, 413)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(160, 25)
        Me.Button15.TabIndex = 68
        Me.Button15.Text = "Update Zero Parameter"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(520, 413)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(160, 25)
        Me.Button14.TabIndex = 69
        Me.Button14.Text = "Save Zero Parameter"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'lbl21TextBox9
        '
        Me.lbl21TextBox9.AutoSize = True
        Me.lbl21TextBox9.Location = New System.Drawing.Point(690, 399)
        Me.lbl21TextBox9.Name = "lbl21TextBox9"
        Me.lbl21TextBox9.Text = "Parameter Test Id"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(690, 413)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(160, 20)
        Me.TextBox9.TabIndex = 70
        '
        'lbl21ComboBox3
        '
        Me.lbl21ComboBox3.AutoSize = True
        Me.lbl21ComboBox3.Location = New System.Drawing.Point(860, 399)
        Me.lbl21ComboBox3.Name = "lbl21ComboBox3"
        Me.lbl21ComboBox3.Text = "Unit"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(860, 413)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox3.TabIndex = 71
        '
        'lbl21TextBox10
        '
        Me.lbl21TextBox10.AutoSize = True
        Me.lbl21TextBox10.Location = New System.Drawing.Point(10, 444)
        Me.lbl21TextBox10.Name = "lbl21TextBox10"
        Me.lbl21TextBox10.Text = "Serial No"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(10, 458)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(160, 20)
        Me.TextBox10.TabIndex = 72
        '
        'lbl21ComboBox4
        '
        Me.lbl21ComboBox4.AutoSize = True
        Me.lbl21ComboBox4.Location = New System.Drawing.Point(180, 444)
        Me.lbl21ComboBox4.Name = "lbl21ComboBox4"
        Me.lbl21ComboBox4.Text = "Format Name"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(180, 458)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox4.TabIndex = 73
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(350, 458)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox2.TabIndex = 74
        Me.CheckBox2.Text = "Test List"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(520, 458)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(160, 20)
        Me.Label30.TabIndex = 75
        Me.Label30.Text = ""
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(690, 458)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(160, 20)
        Me.Label29.TabIndex = 76
        Me.Label29.Text = ""
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(860, 458)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(160, 20)
        Me.Label31.TabIndex = 77
        Me.Label31.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 503)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 20)
        Me.Label5.TabIndex = 78
        Me.Label5.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(180, 503)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 20)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = ""
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(350, 503)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox3.TabIndex = 80
        Me.CheckBox3.Text = "Zero Parameters"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Column20
        '
        Me.Column20.HeaderText = "Column20"
        Me.Column20.Name = "Column20"
        '
        'Column22
        '
        Me.Column22.HeaderText = "Column22"
        Me.Column22.Name = "Column22"
        '
        'Column21
        '
        Me.Column21.HeaderText = "Column21"
        Me.Column21.Name = "Column21"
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
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Column5"
        Me.Column5.Name = "Column5"
        '
        'Column4
        '
        Me.Column4.HeaderText = "Column4"
        Me.Column4.Name = "Column4"
        '
        'Column8
        '
        Me.Column8.HeaderText = "Column8"
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        Me.Column9.HeaderText = "Column9"
        Me.Column9.Name = "Column9"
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
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'Column7
        '
        Me.Column7.HeaderText = "Column7"
        Me.Column7.Name = "Column7"
        '
        'Column6
        '
        Me.Column6.HeaderText = "Column6"
        Me.Column6.Name = "Column6"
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
        'Column15
        '
        Me.Column15.HeaderText = "Column15"
        Me.Column15.Name = "Column15"
        '
        'Column18
        '
        Me.Column18.HeaderText = "Column18"
        Me.Column18.Name = "Column18"
        '
        'Column19
        '
        Me.Column19.HeaderText = "Column19"
        Me.Column19.Name = "Column19"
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
        'lbl21cmbedittestname
        '
        Me.lbl21cmbedittestname.AutoSize = True
        Me.lbl21cmbedittestname.Location = New System.Drawing.Point(520, 489)
        Me.lbl21cmbedittestname.Name = "lbl21cmbedittestname"
        Me.lbl21cmbedittestname.Text = "Edit Testname"
        Me.lbl21cmbedittestname.Visible = False
        '
        'cmbedittestname
        '
        Me.cmbedittestname.FormattingEnabled = True
        Me.cmbedittestname.Location = New System.Drawing.Point(520, 503)
        Me.cmbedittestname.Name = "cmbedittestname"
        Me.cmbedittestname.Size = New System.Drawing.Size(160, 21)
        Me.cmbedittestname.TabIndex = 81
        Me.cmbedittestname.Visible = False
        '
        'lbl21txttextname
        '
        Me.lbl21txttextname.AutoSize = True
        Me.lbl21txttextname.Location = New System.Drawing.Point(690, 489)
        Me.lbl21txttextname.Name = "lbl21txttextname"
        Me.lbl21txttextname.Text = "Text Name"
        Me.lbl21txttextname.Visible = False
        '
        'txttextname
        '
        Me.txttextname.Location = New System.Drawing.Point(690, 503)
        Me.txttextname.Name = "txttextname"
        Me.txttextname.Size = New System.Drawing.Size(160, 20)
        Me.txttextname.TabIndex = 82
        Me.txttextname.Visible = False
        '
        'lbl21txttexscharge
        '
        Me.lbl21txttexscharge.AutoSize = True
        Me.lbl21txttexscharge.Location = New System.Drawing.Point(860, 489)
        Me.lbl21txttexscharge.Name = "lbl21txttexscharge"
        Me.lbl21txttexscharge.Text = "Text Charge"
        Me.lbl21txttexscharge.Visible = False
        '
        'txttexscharge
        '
        Me.txttexscharge.Location = New System.Drawing.Point(860, 503)
        Me.txttexscharge.Name = "txttexscharge"
        Me.txttexscharge.Size = New System.Drawing.Size(160, 20)
        Me.txttexscharge.TabIndex = 83
        Me.txttexscharge.Visible = False
        '
        'lbl21txtedittestname
        '
        Me.lbl21txtedittestname.AutoSize = True
        Me.lbl21txtedittestname.Location = New System.Drawing.Point(10, 534)
        Me.lbl21txtedittestname.Name = "lbl21txtedittestname"
        Me.lbl21txtedittestname.Text = "Edit Testname"
        Me.lbl21txtedittestname.Visible = False
        '
        'txtedittestname
        '
        Me.txtedittestname.Location = New System.Drawing.Point(10, 548)
        Me.txtedittestname.Name = "txtedittestname"
        Me.txtedittestname.Size = New System.Drawing.Size(160, 20)
        Me.txtedittestname.TabIndex = 84
        Me.txtedittestname.Visible = False
        '
        'lbl21cmbeditgroup
        '
        Me.lbl21cmbeditgroup.AutoSize = True
        Me.lbl21cmbeditgroup.Location = New System.Drawing.Point(180, 534)
        Me.lbl21cmbeditgroup.Name = "lbl21cmbeditgroup"
        Me.lbl21cmbeditgroup.Text = "Edit Group"
        Me.lbl21cmbeditgroup.Visible = False
        '
        'cmbeditgroup
        '
        Me.cmbeditgroup.FormattingEnabled = True
        Me.cmbeditgroup.Location = New System.Drawing.Point(180, 548)
        Me.cmbeditgroup.Name = "cmbeditgroup"
        Me.cmbeditgroup.Size = New System.Drawing.Size(160, 21)
        Me.cmbeditgroup.TabIndex = 85
        Me.cmbeditgroup.Visible = False
        '
        'lbl21txteditcode
        '
        Me.lbl21txteditcode.AutoSize = True
        Me.lbl21txteditcode.Location = New System.Drawing.Point(350, 534)
        Me.lbl21txteditcode.Name = "lbl21txteditcode"
        Me.lbl21txteditcode.Text = "Edit Code"
        Me.lbl21txteditcode.Visible = False
        '
        'txteditcode
        '
        Me.txteditcode.Location = New System.Drawing.Point(350, 548)
        Me.txteditcode.Name = "txteditcode"
        Me.txteditcode.Size = New System.Drawing.Size(160, 20)
        Me.txteditcode.TabIndex = 86
        Me.txteditcode.Visible = False
        '
        'lbl21txteditcharge
        '
        Me.lbl21txteditcharge.AutoSize = True
        Me.lbl21txteditcharge.Location = New System.Drawing.Point(520, 534)
        Me.lbl21txteditcharge.Name = "lbl21txteditcharge"
        Me.lbl21txteditcharge.Text = "Edit Charge"
        Me.lbl21txteditcharge.Visible = False
        '
        'txteditcharge
        '
        Me.txteditcharge.Location = New System.Drawing.Point(520, 548)
        Me.txteditcharge.Name = "txteditcharge"
        Me.txteditcharge.Size = New System.Drawing.Size(160, 20)
        Me.txteditcharge.TabIndex = 87
        Me.txteditcharge.Visible = False
        '
        'lbl21cmbedittax
        '
        Me.lbl21cmbedittax.AutoSize = True
        Me.lbl21cmbedittax.Location = New System.Drawing.Point(690, 534)
        Me.lbl21cmbedittax.Name = "lbl21cmbedittax"
        Me.lbl21cmbedittax.Text = "Edit Tax"
        '
        'cmbedittax
        '
        Me.cmbedittax.FormattingEnabled = True
        Me.cmbedittax.Location = New System.Drawing.Point(690, 548)
        Me.cmbedittax.Name = "cmbedittax"
        Me.cmbedittax.Size = New System.Drawing.Size(160, 21)
        Me.cmbedittax.TabIndex = 88
        '
        'lbl21txteditnet
        '
        Me.lbl21txteditnet.AutoSize = True
        Me.lbl21txteditnet.Location = New System.Drawing.Point(860, 534)
        Me.lbl21txteditnet.Name = "lbl21txteditnet"
        Me.lbl21txteditnet.Text = "Edit Net"
        Me.lbl21txteditnet.Visible = False
        '
        'txteditnet
        '
        Me.txteditnet.Location = New System.Drawing.Point(860, 548)
        Me.txteditnet.Name = "txteditnet"
        Me.txteditnet.Size = New System.Drawing.Size(160, 20)
        Me.txteditnet.TabIndex = 89
        Me.txteditnet.Visible = False
        '
        'lbl21txteditid
        '
        Me.lbl21txteditid.AutoSize = True
        Me.lbl21txteditid.Location = New System.Drawing.Point(10, 579)
        Me.lbl21txteditid.Name = "lbl21txteditid"
        Me.lbl21txteditid.Text = "Edit Id"
        Me.lbl21txteditid.Visible = False
        '
        'txteditid
        '
        Me.txteditid.Location = New System.Drawing.Point(10, 593)
        Me.txteditid.Name = "txteditid"
        Me.txteditid.Size = New System.Drawing.Size(160, 20)
        Me.txteditid.TabIndex = 90
        Me.txteditid.Visible = False
        '
        'lbl21TextBox22aa
        '
        Me.lbl21TextBox22aa.AutoSize = True
        Me.lbl21TextBox22aa.Location = New System.Drawing.Point(180, 579)
        Me.lbl21TextBox22aa.Name = "lbl21TextBox22aa"
        Me.lbl21TextBox22aa.Text = "Aa"
        Me.lbl21TextBox22aa.Visible = False
        '
        'TextBox22aa
        '
        Me.TextBox22aa.Location = New System.Drawing.Point(180, 593)
        Me.TextBox22aa.Name = "TextBox22aa"
        Me.TextBox22aa.Size = New System.Drawing.Size(160, 20)
        Me.TextBox22aa.TabIndex = 91
        Me.TextBox22aa.Visible = False
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(350, 593)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(160, 20)
        Me.TextBox76.TabIndex = 92
        Me.TextBox76.Visible = False
        '
        'lbl21cmbnameof
        '
        Me.lbl21cmbnameof.AutoSize = True
        Me.lbl21cmbnameof.Location = New System.Drawing.Point(520, 579)
        Me.lbl21cmbnameof.Name = "lbl21cmbnameof"
        Me.lbl21cmbnameof.Text = "Nameof"
        Me.lbl21cmbnameof.Visible = False
        '
        'cmbnameof
        '
        Me.cmbnameof.FormattingEnabled = True
        Me.cmbnameof.Location = New System.Drawing.Point(520, 593)
        Me.cmbnameof.Name = "cmbnameof"
        Me.cmbnameof.Size = New System.Drawing.Size(160, 21)
        Me.cmbnameof.TabIndex = 93
        Me.cmbnameof.Visible = False
        '
        'lbl21cmbnameofedit
        '
        Me.lbl21cmbnameofedit.AutoSize = True
        Me.lbl21cmbnameofedit.Location = New System.Drawing.Point(690, 579)
        Me.lbl21cmbnameofedit.Name = "lbl21cmbnameofedit"
        Me.lbl21cmbnameofedit.Text = "Nameof Edit"
        Me.lbl21cmbnameofedit.Visible = False
        '
        'cmbnameofedit
        '
        Me.cmbnameofedit.FormattingEnabled = True
        Me.cmbnameofedit.Location = New System.Drawing.Point(690, 593)
        Me.cmbnameofedit.Name = "cmbnameofedit"
        Me.cmbnameofedit.Size = New System.Drawing.Size(160, 21)
        Me.cmbnameofedit.TabIndex = 94
        Me.cmbnameofedit.Visible = False
        '
        'chkzeroparameterprint
        '
        Me.chkzeroparameterprint.Location = New System.Drawing.Point(860, 593)
        Me.chkzeroparameterprint.Name = "chkzeroparameterprint"
        Me.chkzeroparameterprint.Size = New System.Drawing.Size(160, 20)
        Me.chkzeroparameterprint.TabIndex = 95
        Me.chkzeroparameterprint.Text = "Zeroparameterprint"
        Me.chkzeroparameterprint.Visible = False
        Me.chkzeroparameterprint.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(520, 1303)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(500, 180)
        Me.TabControl1.TabIndex = 96
        Me.TabControl1.Visible = False
        '
        'testname
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 895)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.chkzeroparameterprint)
        Me.Controls.Add(Me.cmbnameofedit)
        Me.Controls.Add(Me.lbl21cmbnameofedit)
        Me.Controls.Add(Me.cmbnameof)
        Me.Controls.Add(Me.lbl21cmbnameof)
        Me.Controls.Add(Me.TextBox76)
        Me.Controls.Add(Me.TextBox22aa)
        Me.Controls.Add(Me.lbl21TextBox22aa)
        Me.Controls.Add(Me.txteditid)
        Me.Controls.Add(Me.lbl21txteditid)
        Me.Controls.Add(Me.txteditnet)
        Me.Controls.Add(Me.lbl21txteditnet)
        Me.Controls.Add(Me.cmbedittax)
        Me.Controls.Add(Me.lbl21cmbedittax)
        Me.Controls.Add(Me.txteditcharge)
        Me.Controls.Add(Me.lbl21txteditcharge)
        Me.Controls.Add(Me.txteditcode)
        Me.Controls.Add(Me.lbl21txteditcode)
        Me.Controls.Add(Me.cmbeditgroup)
        Me.Controls.Add(Me.lbl21cmbeditgroup)
        Me.Controls.Add(Me.txtedittestname)
        Me.Controls.Add(Me.lbl21txtedittestname)
        Me.Controls.Add(Me.txttexscharge)
        Me.Controls.Add(Me.lbl21txttexscharge)
        Me.Controls.Add(Me.txttextname)
        Me.Controls.Add(Me.lbl21txttextname)
        Me.Controls.Add(Me.cmbedittestname)
        Me.Controls.Add(Me.lbl21cmbedittestname)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.lbl21ComboBox4)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.lbl21TextBox10)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.lbl21ComboBox3)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.lbl21TextBox9)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lbl21ComboBox1)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.lbl21ComboBox2)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.lbl21TextBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.lbl21TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.lbl21TextBox6)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.lbl21TextBox7)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.lbl21TextBox3)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.cmbparameter)
        Me.Controls.Add(Me.lbl21cmbparameter)
        Me.Controls.Add(Me.cmbnormalrange)
        Me.Controls.Add(Me.lbl21cmbnormalrange)
        Me.Controls.Add(Me.cmblowerrange)
        Me.Controls.Add(Me.lbl21cmblowerrange)
        Me.Controls.Add(Me.cmbupperrange)
        Me.Controls.Add(Me.lbl21cmbupperrange)
        Me.Controls.Add(Me.cmbunitname)
        Me.Controls.Add(Me.lbl21cmbunitname)
        Me.Controls.Add(Me.txtremarksedit)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.chkbold)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.productpic)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.DataGridView1normalvalueedit)
        Me.Controls.Add(Me.DataGridView1testnormalvalue)
        Me.Controls.Add(Me.cmbtestheadingedit)
        Me.Controls.Add(Me.lbl21cmbtestheadingedit)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.cmbtestheading)
        Me.Controls.Add(Me.lbl21cmbtestheading)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtidnodelete)
        Me.Controls.Add(Me.lbl21txtidnodelete)
        Me.Controls.Add(Me.cmbtestnamedelete)
        Me.Controls.Add(Me.lbl21cmbtestnamedelete)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.DataGridView1testname)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txttestidedit)
        Me.Controls.Add(Me.lbl21txttestidedit)
        Me.Controls.Add(Me.cmbgroupedit)
        Me.Controls.Add(Me.lbl21cmbgroupedit)
        Me.Controls.Add(Me.txtcodeedit)
        Me.Controls.Add(Me.lbl21txtcodeedit)
        Me.Controls.Add(Me.txttestchargeedit)
        Me.Controls.Add(Me.lbl21txttestchargeedit)
        Me.Controls.Add(Me.cmbtaxedit)
        Me.Controls.Add(Me.lbl21cmbtaxedit)
        Me.Controls.Add(Me.txtnetcostedit)
        Me.Controls.Add(Me.lbl21txtnetcostedit)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.cmbtestnameedit)
        Me.Controls.Add(Me.lbl21cmbtestnameedit)
        Me.Controls.Add(Me.txttestnameedit)
        Me.Controls.Add(Me.lbl21txttestnameedit)
        Me.Controls.Add(Me.txttestid)
        Me.Controls.Add(Me.lbl21txttestid)
        Me.Controls.Add(Me.cmbtestgroup)
        Me.Controls.Add(Me.lbl21cmbtestgroup)
        Me.Controls.Add(Me.txttestname)
        Me.Controls.Add(Me.lbl21txttestname)
        Me.Controls.Add(Me.txttestcode)
        Me.Controls.Add(Me.lbl21txttestcode)
        Me.Controls.Add(Me.txttestcharge)
        Me.Controls.Add(Me.lbl21txttestcharge)
        Me.Controls.Add(Me.cmbtesttax)
        Me.Controls.Add(Me.lbl21cmbtesttax)
        Me.Controls.Add(Me.txttestnet)
        Me.Controls.Add(Me.lbl21txttestnet)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Name = "testname"
        Me.Text = "testname"
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        CType(Me.DataGridView1testname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1testnormalvalue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1normalvalueedit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.productpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21TextBox3 As System.Windows.Forms.Label
    Friend WithEvents lbl21TextBox10 As System.Windows.Forms.Label
    Friend WithEvents lbl21ComboBox3 As System.Windows.Forms.Label
    Friend WithEvents lbl21TextBox7 As System.Windows.Forms.Label
    Friend WithEvents lbl21TextBox6 As System.Windows.Forms.Label
    Friend WithEvents lbl21TextBox5 As System.Windows.Forms.Label
    Friend WithEvents lbl21TextBox4 As System.Windows.Forms.Label
    Friend WithEvents lbl21txttestnet As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtesttax As System.Windows.Forms.Label
    Friend WithEvents lbl21txttestcharge As System.Windows.Forms.Label
    Friend WithEvents lbl21txttestcode As System.Windows.Forms.Label
    Friend WithEvents lbl21txttestname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtestgroup As System.Windows.Forms.Label
    Friend WithEvents lbl21txttestid As System.Windows.Forms.Label
    Friend WithEvents lbl21txttestnameedit As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtestnameedit As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetcostedit As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtaxedit As System.Windows.Forms.Label
    Friend WithEvents lbl21txttestchargeedit As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcodeedit As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbgroupedit As System.Windows.Forms.Label
    Friend WithEvents lbl21txttestidedit As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtestnamedelete As System.Windows.Forms.Label
    Friend WithEvents lbl21txtidnodelete As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtestheading As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtestheadingedit As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbunitname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbupperrange As System.Windows.Forms.Label
    Friend WithEvents lbl21cmblowerrange As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbnormalrange As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbparameter As System.Windows.Forms.Label
    Friend WithEvents lbl21ComboBox2 As System.Windows.Forms.Label
    Friend WithEvents lbl21ComboBox1 As System.Windows.Forms.Label
    Friend WithEvents lbl21TextBox9 As System.Windows.Forms.Label
    Friend WithEvents lbl21ComboBox4 As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbedittestname As System.Windows.Forms.Label
    Friend WithEvents lbl21txttextname As System.Windows.Forms.Label
    Friend WithEvents lbl21txttexscharge As System.Windows.Forms.Label
    Friend WithEvents lbl21txtedittestname As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbeditgroup As System.Windows.Forms.Label
    Friend WithEvents lbl21txteditcode As System.Windows.Forms.Label
    Friend WithEvents lbl21txteditcharge As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbedittax As System.Windows.Forms.Label
    Friend WithEvents lbl21txteditnet As System.Windows.Forms.Label
    Friend WithEvents lbl21txteditid As System.Windows.Forms.Label
    Friend WithEvents lbl21TextBox22aa As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbnameof As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbnameofedit As System.Windows.Forms.Label

    Friend WithEvents cmbedittestname As System.Windows.Forms.ComboBox
    Friend WithEvents txttextname As System.Windows.Forms.TextBox
    Friend WithEvents txttexscharge As System.Windows.Forms.TextBox
    Friend WithEvents txtedittestname As System.Windows.Forms.TextBox
    Friend WithEvents cmbeditgroup As System.Windows.Forms.ComboBox
    Friend WithEvents txteditcode As System.Windows.Forms.TextBox
    Friend WithEvents txteditcharge As System.Windows.Forms.TextBox
    Friend WithEvents cmbedittax As System.Windows.Forms.ComboBox
    Friend WithEvents txteditnet As System.Windows.Forms.TextBox
    Friend WithEvents txteditid As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22aa As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents cmbnameof As System.Windows.Forms.ComboBox
    Friend WithEvents cmbnameofedit As System.Windows.Forms.ComboBox
    Friend WithEvents chkzeroparameterprint As System.Windows.Forms.CheckBox
End Class
