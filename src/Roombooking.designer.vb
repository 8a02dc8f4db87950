<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Roombooking
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Roombooking))
        Me.groupparyinfo1 = New System.Windows.Forms.GroupBox
        Me.txtadd2 = New System.Windows.Forms.TextBox
        Me.Label128 = New System.Windows.Forms.Label
        Me.txtregmaxbillno = New System.Windows.Forms.TextBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.lblnewtime = New System.Windows.Forms.DateTimePicker
        Me.txtrelation = New System.Windows.Forms.TextBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.txtmanualregno = New System.Windows.Forms.TextBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.lbloldtime = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.txtconsulantname = New System.Windows.Forms.TextBox
        Me.txtroombooked = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtdepartment = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtpatienttype = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtroomno = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtmail = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtmob1 = New System.Windows.Forms.TextBox
        Me.txtstate = New System.Windows.Forms.TextBox
        Me.txtcity = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.datetimetxtdateofbirth = New System.Windows.Forms.DateTimePicker
        Me.cmbgender = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtage = New System.Windows.Forms.TextBox
        Me.txtweight = New System.Windows.Forms.TextBox
        Me.txtheight = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtaddress1 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtnameofrelation = New System.Windows.Forms.TextBox
        Me.txtname = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.cmbipdentrynumber = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbroomtype = New System.Windows.Forms.ComboBox
        Me.Cmbroomname = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtroomcharge = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.DataGridView1generalexa = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Button2 = New System.Windows.Forms.Button
        Me.DataGridView2lacalexa = New System.Windows.Forms.DataGridView
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.txtdeatail = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtm1 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtpincode = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtremarks = New System.Windows.Forms.TextBox
        Me.RichTextBoxhistory = New System.Windows.Forms.RichTextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.RichTextBoxsym = New System.Windows.Forms.RichTextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Button19 = New System.Windows.Forms.Button
        Me.Label94 = New System.Windows.Forms.Label
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Button20 = New System.Windows.Forms.Button
        Me.Label97 = New System.Windows.Forms.Label
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Button21 = New System.Windows.Forms.Button
        Me.Label100 = New System.Windows.Forms.Label
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Button22 = New System.Windows.Forms.Button
        Me.Label103 = New System.Windows.Forms.Label
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Button23 = New System.Windows.Forms.Button
        Me.Label106 = New System.Windows.Forms.Label
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Button24 = New System.Windows.Forms.Button
        Me.Label109 = New System.Windows.Forms.Label
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Button25 = New System.Windows.Forms.Button
        Me.Label112 = New System.Windows.Forms.Label
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Button26 = New System.Windows.Forms.Button
        Me.Label115 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.Label70 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Button12 = New System.Windows.Forms.Button
        Me.Label73 = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.Label76 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Button14 = New System.Windows.Forms.Button
        Me.Label79 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Button15 = New System.Windows.Forms.Button
        Me.Label82 = New System.Windows.Forms.Label
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Button16 = New System.Windows.Forms.Button
        Me.Label85 = New System.Windows.Forms.Label
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Button17 = New System.Windows.Forms.Button
        Me.Label88 = New System.Windows.Forms.Label
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Button18 = New System.Windows.Forms.Button
        Me.Label91 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.Label67 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label64 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Me.Label61 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label58 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label55 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label52 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label49 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.btn1 = New System.Windows.Forms.Button
        Me.Label44 = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.BTNDELETE = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.BTNEDIT = New System.Windows.Forms.Button
        Me.btndone = New System.Windows.Forms.Button
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblusermake = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.datetimepicker1admitt = New System.Windows.Forms.DateTimePicker
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtpatientipdno = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtpatientregno = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.txtregnumber = New System.Windows.Forms.TextBox
        Me.chkroombookonoff = New System.Windows.Forms.CheckBox
        Me.Label129 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblsavetype = New System.Windows.Forms.Label
        Me.groupparyinfo1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView1generalexa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView2lacalexa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        'groupparyinfo1
        Me.groupparyinfo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.groupparyinfo1.Controls.Add(Me.txtadd2)
        Me.groupparyinfo1.Controls.Add(Me.Label128)
        Me.groupparyinfo1.Controls.Add(Me.txtregmaxbillno)
        Me.groupparyinfo1.Controls.Add(Me.Label127)
        Me.groupparyinfo1.Controls.Add(Me.lblnewtime)
        Me.groupparyinfo1.Controls.Add(Me.txtrelation)
        Me.groupparyinfo1.Controls.Add(Me.Label126)
        Me.groupparyinfo1.Controls.Add(Me.txtmanualregno)
        Me.groupparyinfo1.Controls.Add(Me.Label123)
        Me.groupparyinfo1.Controls.Add(Me.lbloldtime)
        Me.groupparyinfo1.Controls.Add(Me.Label118)
        Me.groupparyinfo1.Controls.Add(Me.Label116)
        Me.groupparyinfo1.Controls.Add(Me.txtconsulantname)
        Me.groupparyinfo1.Controls.Add(Me.txtroombooked)
        Me.groupparyinfo1.Controls.Add(Me.Label37)
        Me.groupparyinfo1.Controls.Add(Me.Label39)
        Me.groupparyinfo1.Controls.Add(Me.txtdepartment)
        Me.groupparyinfo1.Controls.Add(Me.Label35)
        Me.groupparyinfo1.Controls.Add(Me.txtpatienttype)
        Me.groupparyinfo1.Controls.Add(Me.Label34)
        Me.groupparyinfo1.Controls.Add(Me.txtroomno)
        Me.groupparyinfo1.Controls.Add(Me.Label9)
        Me.groupparyinfo1.Controls.Add(Me.txtmail)
        Me.groupparyinfo1.Controls.Add(Me.Label32)
        Me.groupparyinfo1.Controls.Add(Me.txtmob1)
        Me.groupparyinfo1.Controls.Add(Me.txtstate)
        Me.groupparyinfo1.Controls.Add(Me.txtcity)
        Me.groupparyinfo1.Controls.Add(Me.Label28)
        Me.groupparyinfo1.Controls.Add(Me.Label29)
        Me.groupparyinfo1.Controls.Add(Me.Label30)
        Me.groupparyinfo1.Controls.Add(Me.Label27)
        Me.groupparyinfo1.Controls.Add(Me.datetimetxtdateofbirth)
        Me.groupparyinfo1.Controls.Add(Me.cmbgender)
        Me.groupparyinfo1.Controls.Add(Me.Label36)
        Me.groupparyinfo1.Controls.Add(Me.txtage)
        Me.groupparyinfo1.Controls.Add(Me.txtweight)
        Me.groupparyinfo1.Controls.Add(Me.txtheight)
        Me.groupparyinfo1.Controls.Add(Me.Label24)
        Me.groupparyinfo1.Controls.Add(Me.Label25)
        Me.groupparyinfo1.Controls.Add(Me.Label26)
        Me.groupparyinfo1.Controls.Add(Me.txtaddress1)
        Me.groupparyinfo1.Controls.Add(Me.Label21)
        Me.groupparyinfo1.Controls.Add(Me.txtnameofrelation)
        Me.groupparyinfo1.Controls.Add(Me.txtname)
        Me.groupparyinfo1.Controls.Add(Me.Label22)
        Me.groupparyinfo1.Controls.Add(Me.Label23)
        Me.groupparyinfo1.Location = New System.Drawing.Point(0, 480)
        Me.groupparyinfo1.Name = "groupparyinfo1"
        Me.groupparyinfo1.Size = New System.Drawing.Size(1121, 162)
        Me.groupparyinfo1.TabIndex = 65
        Me.groupparyinfo1.TabStop = False
        Me.groupparyinfo1.Text = "Detail"
        'txtadd2
        Me.txtadd2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtadd2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtadd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtadd2.Location = New System.Drawing.Point(244, 49)
        Me.txtadd2.Name = "txtadd2"
        Me.txtadd2.ReadOnly = True
        Me.txtadd2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtadd2.Size = New System.Drawing.Size(83, 15)
        Me.txtadd2.TabIndex = 239
        Me.txtadd2.Text = "-"
        'Label128
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Black
        Me.Label128.Location = New System.Drawing.Point(936, 102)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(57, 15)
        Me.Label128.TabIndex = 238
        Me.Label128.Text = "HH:mm tt"
        'txtregmaxbillno
        Me.txtregmaxbillno.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtregmaxbillno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtregmaxbillno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtregmaxbillno.ForeColor = System.Drawing.Color.Black
        Me.txtregmaxbillno.Location = New System.Drawing.Point(1053, 51)
        Me.txtregmaxbillno.Name = "txtregmaxbillno"
        Me.txtregmaxbillno.Size = New System.Drawing.Size(63, 15)
        Me.txtregmaxbillno.TabIndex = 237
        Me.txtregmaxbillno.TabStop = False
        Me.txtregmaxbillno.Text = "-"
        'Label127
        Me.Label127.AutoSize = True
        Me.Label127.BackColor = System.Drawing.Color.LightCyan
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.Gray
        Me.Label127.Location = New System.Drawing.Point(935, 49)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(118, 18)
        Me.Label127.TabIndex = 236
        Me.Label127.Text = "Reg Max Bill No."
        'lblnewtime
        Me.lblnewtime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnewtime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.lblnewtime.Location = New System.Drawing.Point(819, 98)
        Me.lblnewtime.Name = "lblnewtime"
        Me.lblnewtime.Size = New System.Drawing.Size(113, 22)
        Me.lblnewtime.TabIndex = 235
        'txtrelation
        Me.txtrelation.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtrelation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtrelation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrelation.Location = New System.Drawing.Point(803, 26)
        Me.txtrelation.Name = "txtrelation"
        Me.txtrelation.ReadOnly = True
        Me.txtrelation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtrelation.Size = New System.Drawing.Size(129, 15)
        Me.txtrelation.TabIndex = 234
        Me.txtrelation.Text = "-"
        'Label126
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label126.Location = New System.Drawing.Point(726, 23)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(62, 19)
        Me.Label126.TabIndex = 233
        Me.Label126.Text = "Relation."
        'txtmanualregno
        Me.txtmanualregno.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtmanualregno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtmanualregno.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmanualregno.Location = New System.Drawing.Point(1045, 23)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.ReadOnly = True
        Me.txtmanualregno.Size = New System.Drawing.Size(72, 19)
        Me.txtmanualregno.TabIndex = 232
        Me.txtmanualregno.TabStop = False
        Me.txtmanualregno.Text = "-"
        'Label123
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.White
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(932, 25)
        Me.Label123.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(119, 16)
        Me.Label123.TabIndex = 231
        Me.Label123.Text = "Manual Reg No."
        'lbloldtime
        Me.lbloldtime.AutoSize = True
        Me.lbloldtime.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbloldtime.ForeColor = System.Drawing.Color.Maroon
        Me.lbloldtime.Location = New System.Drawing.Point(820, 126)
        Me.lbloldtime.Name = "lbloldtime"
        Me.lbloldtime.Size = New System.Drawing.Size(36, 17)
        Me.lbloldtime.TabIndex = 70
        Me.lbloldtime.Text = "0.00"
        'Label118
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label118.Location = New System.Drawing.Point(738, 126)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(74, 17)
        Me.Label118.TabIndex = 69
        Me.Label118.Text = "Old Time."
        'Label116
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label116.Location = New System.Drawing.Point(738, 100)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(79, 17)
        Me.Label116.TabIndex = 67
        Me.Label116.Text = "New Time."
        'txtconsulantname
        Me.txtconsulantname.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtconsulantname.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtconsulantname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtconsulantname.Location = New System.Drawing.Point(77, 120)
        Me.txtconsulantname.Name = "txtconsulantname"
        Me.txtconsulantname.ReadOnly = True
        Me.txtconsulantname.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtconsulantname.Size = New System.Drawing.Size(250, 15)
        Me.txtconsulantname.TabIndex = 65
        Me.txtconsulantname.Text = "-"
        'txtroombooked
        Me.txtroombooked.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtroombooked.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtroombooked.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtroombooked.Location = New System.Drawing.Point(1062, 103)
        Me.txtroombooked.Name = "txtroombooked"
        Me.txtroombooked.Size = New System.Drawing.Size(54, 13)
        Me.txtroombooked.TabIndex = 95
        Me.txtroombooked.Text = "-"
        'Label37
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(7, 118)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(73, 19)
        Me.Label37.TabIndex = 66
        Me.Label37.Text = "Consultant"
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(1001, 99)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(58, 19)
        Me.Label39.TabIndex = 94
        Me.Label39.Text = "Booked"
        'txtdepartment
        Me.txtdepartment.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtdepartment.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdepartment.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdepartment.Location = New System.Drawing.Point(633, 121)
        Me.txtdepartment.Name = "txtdepartment"
        Me.txtdepartment.ReadOnly = True
        Me.txtdepartment.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtdepartment.Size = New System.Drawing.Size(103, 15)
        Me.txtdepartment.TabIndex = 64
        Me.txtdepartment.Text = "-"
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(591, 120)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(44, 19)
        Me.Label35.TabIndex = 63
        Me.Label35.Text = "Deprt"
        'txtpatienttype
        Me.txtpatienttype.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtpatienttype.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtpatienttype.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpatienttype.Location = New System.Drawing.Point(477, 121)
        Me.txtpatienttype.Name = "txtpatienttype"
        Me.txtpatienttype.ReadOnly = True
        Me.txtpatienttype.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtpatienttype.Size = New System.Drawing.Size(112, 15)
        Me.txtpatienttype.TabIndex = 62
        Me.txtpatienttype.Text = "-"
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(334, 119)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(84, 19)
        Me.Label34.TabIndex = 61
        Me.Label34.Text = "Patient Type"
        'txtroomno
        Me.txtroomno.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtroomno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtroomno.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtroomno.Location = New System.Drawing.Point(803, 77)
        Me.txtroomno.Name = "txtroomno"
        Me.txtroomno.ReadOnly = True
        Me.txtroomno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtroomno.Size = New System.Drawing.Size(129, 17)
        Me.txtroomno.TabIndex = 59
        Me.txtroomno.Text = "-"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(725, 75)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 17)
        Me.Label9.TabIndex = 60
        Me.Label9.Text = "Room No :"
        'txtmail
        Me.txtmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmail.Location = New System.Drawing.Point(477, 98)
        Me.txtmail.Name = "txtmail"
        Me.txtmail.ReadOnly = True
        Me.txtmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtmail.Size = New System.Drawing.Size(244, 15)
        Me.txtmail.TabIndex = 58
        Me.txtmail.Text = "-"
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(334, 98)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(39, 19)
        Me.Label32.TabIndex = 57
        Me.Label32.Text = "Mail:"
        'txtmob1
        Me.txtmob1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtmob1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtmob1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmob1.Location = New System.Drawing.Point(220, 97)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.ReadOnly = True
        Me.txtmob1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtmob1.Size = New System.Drawing.Size(108, 15)
        Me.txtmob1.TabIndex = 54
        Me.txtmob1.Text = "-"
        'txtstate
        Me.txtstate.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtstate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtstate.Location = New System.Drawing.Point(76, 93)
        Me.txtstate.Name = "txtstate"
        Me.txtstate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtstate.Size = New System.Drawing.Size(94, 22)
        Me.txtstate.TabIndex = 53
        Me.txtstate.Text = "-"
        'txtcity
        Me.txtcity.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtcity.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcity.Location = New System.Drawing.Point(77, 73)
        Me.txtcity.Name = "txtcity"
        Me.txtcity.ReadOnly = True
        Me.txtcity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtcity.Size = New System.Drawing.Size(250, 15)
        Me.txtcity.TabIndex = 52
        Me.txtcity.Text = "-"
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(172, 95)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(52, 19)
        Me.Label28.TabIndex = 51
        Me.Label28.Text = "MOB :"
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(9, 93)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(53, 19)
        Me.Label29.TabIndex = 50
        Me.Label29.Text = "STATE"
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(9, 72)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(51, 19)
        Me.Label30.TabIndex = 49
        Me.Label30.Text = "CITY :"
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(594, 45)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 19)
        Me.Label27.TabIndex = 48
        Me.Label27.Text = "Age :"
        'datetimetxtdateofbirth
        Me.datetimetxtdateofbirth.AccessibleRole = System.Windows.Forms.AccessibleRole.ScrollBar
        Me.datetimetxtdateofbirth.AllowDrop = True
        Me.datetimetxtdateofbirth.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.datetimetxtdateofbirth.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.datetimetxtdateofbirth.CalendarTitleBackColor = System.Drawing.Color.Gray
        Me.datetimetxtdateofbirth.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.datetimetxtdateofbirth.CalendarTrailingForeColor = System.Drawing.Color.Gainsboro
        Me.datetimetxtdateofbirth.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.datetimetxtdateofbirth.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimetxtdateofbirth.Location = New System.Drawing.Point(477, 45)
        Me.datetimetxtdateofbirth.MaxDate = System.Windows.Forms.DateTimePicker.MaximumDateTime
        Me.datetimetxtdateofbirth.Name = "datetimetxtdateofbirth"
        Me.datetimetxtdateofbirth.Size = New System.Drawing.Size(112, 20)
        Me.datetimetxtdateofbirth.TabIndex = 39
        Me.datetimetxtdateofbirth.Value = New Date(2015, 5, 22, 0, 0, 0, 0)
        'cmbgender
        Me.cmbgender.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbgender.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Items.AddRange(New Object() {"MALE", "FEMALE"})
        Me.cmbgender.Location = New System.Drawing.Point(802, 47)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbgender.Size = New System.Drawing.Size(130, 24)
        Me.cmbgender.TabIndex = 41
        Me.cmbgender.Text = "MALE"
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(726, 50)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(45, 19)
        Me.Label36.TabIndex = 47
        Me.Label36.Text = "SEX :"
        'txtage
        Me.txtage.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtage.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtage.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtage.Location = New System.Drawing.Point(670, 50)
        Me.txtage.Name = "txtage"
        Me.txtage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtage.Size = New System.Drawing.Size(51, 17)
        Me.txtage.TabIndex = 40
        Me.txtage.Text = "-"
        'txtweight
        Me.txtweight.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtweight.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtweight.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtweight.Location = New System.Drawing.Point(669, 76)
        Me.txtweight.Name = "txtweight"
        Me.txtweight.ReadOnly = True
        Me.txtweight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtweight.Size = New System.Drawing.Size(52, 15)
        Me.txtweight.TabIndex = 43
        Me.txtweight.Text = "-"
        'txtheight
        Me.txtheight.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtheight.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtheight.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtheight.Location = New System.Drawing.Point(477, 75)
        Me.txtheight.Name = "txtheight"
        Me.txtheight.ReadOnly = True
        Me.txtheight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtheight.Size = New System.Drawing.Size(112, 15)
        Me.txtheight.TabIndex = 42
        Me.txtheight.Text = "-"
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(593, 74)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(76, 19)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "WEIGHT :"
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(333, 72)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 19)
        Me.Label25.TabIndex = 45
        Me.Label25.Text = "HEIGHT :"
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(334, 43)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(127, 19)
        Me.Label26.TabIndex = 44
        Me.Label26.Text = "DATE OF BIRTH :"
        'txtaddress1
        Me.txtaddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtaddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtaddress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddress1.Location = New System.Drawing.Point(77, 50)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.ReadOnly = True
        Me.txtaddress1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtaddress1.Size = New System.Drawing.Size(162, 15)
        Me.txtaddress1.TabIndex = 24
        Me.txtaddress1.Text = "-"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(334, 25)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(131, 15)
        Me.Label21.TabIndex = 25
        Me.Label21.Text = "NAME OF RELATIVE :"
        'txtnameofrelation
        Me.txtnameofrelation.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtnameofrelation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtnameofrelation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnameofrelation.Location = New System.Drawing.Point(477, 24)
        Me.txtnameofrelation.Name = "txtnameofrelation"
        Me.txtnameofrelation.ReadOnly = True
        Me.txtnameofrelation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtnameofrelation.Size = New System.Drawing.Size(244, 15)
        Me.txtnameofrelation.TabIndex = 23
        Me.txtnameofrelation.Text = "-"
        'txtname
        Me.txtname.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtname.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtname.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname.Location = New System.Drawing.Point(77, 25)
        Me.txtname.Name = "txtname"
        Me.txtname.ReadOnly = True
        Me.txtname.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtname.Size = New System.Drawing.Size(251, 19)
        Me.txtname.TabIndex = 21
        Me.txtname.Text = "-"
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(10, 48)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(49, 19)
        Me.Label22.TabIndex = 22
        Me.Label22.Text = "ADD :"
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(9, 25)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(62, 19)
        Me.Label23.TabIndex = 20
        Me.Label23.Text = "NAME :"
        'cmbipdentrynumber
        Me.cmbipdentrynumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmbipdentrynumber.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbipdentrynumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbipdentrynumber.FormattingEnabled = True
        Me.cmbipdentrynumber.Location = New System.Drawing.Point(170, 12)
        Me.cmbipdentrynumber.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbipdentrynumber.Name = "cmbipdentrynumber"
        Me.cmbipdentrynumber.Size = New System.Drawing.Size(127, 28)
        Me.cmbipdentrynumber.TabIndex = 1
        Me.cmbipdentrynumber.Text = "0"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 82)
        Me.Label2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(122, 20)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "Search Reg No."
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 49)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(148, 20)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "Date Of Admitt (F1)"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(298, 12)
        Me.Label3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(139, 20)
        Me.Label3.TabIndex = 68
        Me.Label3.Text = "Select Room Type"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(300, 49)
        Me.Label4.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(147, 20)
        Me.Label4.TabIndex = 69
        Me.Label4.Text = "Select Room Name"
        'cmbroomtype
        Me.cmbroomtype.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbroomtype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbroomtype.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbroomtype.FormattingEnabled = True
        Me.cmbroomtype.Location = New System.Drawing.Point(479, 9)
        Me.cmbroomtype.Name = "cmbroomtype"
        Me.cmbroomtype.Size = New System.Drawing.Size(188, 26)
        Me.cmbroomtype.TabIndex = 4
        'Cmbroomname
        Me.Cmbroomname.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Cmbroomname.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Cmbroomname.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Cmbroomname.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmbroomname.FormattingEnabled = True
        Me.Cmbroomname.Location = New System.Drawing.Point(479, 44)
        Me.Cmbroomname.Name = "Cmbroomname"
        Me.Cmbroomname.Size = New System.Drawing.Size(188, 26)
        Me.Cmbroomname.TabIndex = 5
        Me.Cmbroomname.Text = "GENERAL"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(300, 84)
        Me.Label6.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(141, 20)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Room/Bed Charge"
        'txtroomcharge
        Me.txtroomcharge.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtroomcharge.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtroomcharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtroomcharge.Location = New System.Drawing.Point(479, 82)
        Me.txtroomcharge.Name = "txtroomcharge"
        Me.txtroomcharge.Size = New System.Drawing.Size(105, 22)
        Me.txtroomcharge.TabIndex = 6
        Me.txtroomcharge.Text = "0.00"
        Me.txtroomcharge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(2, 107)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1113, 329)
        Me.TabControl1.TabIndex = 8
        'TabPage1
        Me.TabPage1.Controls.Add(Me.RichTextBox1)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.DataGridView1generalexa)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.ComboBox2)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1105, 300)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General Exa"
        Me.TabPage1.UseVisualStyleBackColor = True
        'RichTextBox1
        Me.RichTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RichTextBox1.Location = New System.Drawing.Point(6, 49)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(333, 193)
        Me.RichTextBox1.TabIndex = 221
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        'Button1
        Me.Button1.Location = New System.Drawing.Point(1027, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 38)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "new"
        Me.Button1.UseVisualStyleBackColor = True
        'DataGridView1generalexa
        Me.DataGridView1generalexa.AllowUserToAddRows = False
        Me.DataGridView1generalexa.AllowUserToOrderColumns = True
        Me.DataGridView1generalexa.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1generalexa.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4})
        Me.DataGridView1generalexa.Location = New System.Drawing.Point(20, 9)
        Me.DataGridView1generalexa.Name = "DataGridView1generalexa"
        Me.DataGridView1generalexa.RowHeadersVisible = False
        Me.DataGridView1generalexa.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView1generalexa.Size = New System.Drawing.Size(1005, 256)
        Me.DataGridView1generalexa.TabIndex = 0
        'Column1
        Me.Column1.HeaderText = "name"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        'Column2
        Me.Column2.HeaderText = "detail"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 900
        'Column3
        Me.Column3.HeaderText = "ipdno"
        Me.Column3.Name = "Column3"
        'Column4
        Me.Column4.HeaderText = "regno"
        Me.Column4.Name = "Column4"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 306)
        Me.Label8.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(435, 20)
        Me.Label8.TabIndex = 77
        Me.Label8.Text = "Diet of Patient                                                              "
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(452, 268)
        Me.Label10.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 20)
        Me.Label10.TabIndex = 80
        Me.Label10.Text = "Doctor"
        'TextBox2
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(837, 266)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox2.Size = New System.Drawing.Size(188, 22)
        Me.TextBox2.TabIndex = 85
        Me.TextBox2.Text = "0"
        'ComboBox2
        Me.ComboBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(524, 266)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(135, 26)
        Me.ComboBox2.TabIndex = 81
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(779, 269)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 19)
        Me.Label12.TabIndex = 84
        Me.Label12.Text = "MOB :"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(452, 300)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 19)
        Me.Label11.TabIndex = 82
        Me.Label11.Text = "Relation"
        'TextBox1
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(524, 297)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(254, 22)
        Me.TextBox1.TabIndex = 83
        Me.TextBox1.Text = "0"
        'TabPage2
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.DataGridView2lacalexa)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1112, 273)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Local Exa"
        Me.TabPage2.UseVisualStyleBackColor = True
        'Button2
        Me.Button2.Location = New System.Drawing.Point(1015, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 38)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "new"
        Me.Button2.UseVisualStyleBackColor = True
        'DataGridView2lacalexa
        Me.DataGridView2lacalexa.AllowUserToAddRows = False
        Me.DataGridView2lacalexa.AllowUserToOrderColumns = True
        Me.DataGridView2lacalexa.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2lacalexa.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn1, Me.DataGridViewTextBoxColumn1})
        Me.DataGridView2lacalexa.Location = New System.Drawing.Point(8, 9)
        Me.DataGridView2lacalexa.Name = "DataGridView2lacalexa"
        Me.DataGridView2lacalexa.RowHeadersVisible = False
        Me.DataGridView2lacalexa.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView2lacalexa.Size = New System.Drawing.Size(1005, 256)
        Me.DataGridView2lacalexa.TabIndex = 2
        'DataGridViewButtonColumn1
        Me.DataGridViewButtonColumn1.HeaderText = "name"
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        Me.DataGridViewButtonColumn1.ReadOnly = True
        Me.DataGridViewButtonColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewButtonColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewButtonColumn1.Text = "Name"
        'DataGridViewTextBoxColumn1
        Me.DataGridViewTextBoxColumn1.HeaderText = "detail"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 700
        'TabPage3
        Me.TabPage3.Controls.Add(Me.txtdeatail)
        Me.TabPage3.Controls.Add(Me.Label33)
        Me.TabPage3.Controls.Add(Me.txtm1)
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.txtpincode)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.TextBox4)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.TextBox3)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1112, 273)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Other Info"
        Me.TabPage3.UseVisualStyleBackColor = True
        'txtdeatail
        Me.txtdeatail.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtdeatail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdeatail.Location = New System.Drawing.Point(884, 35)
        Me.txtdeatail.Name = "txtdeatail"
        Me.txtdeatail.ReadOnly = True
        Me.txtdeatail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtdeatail.Size = New System.Drawing.Size(221, 22)
        Me.txtdeatail.TabIndex = 64
        Me.txtdeatail.Text = "0"
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(880, 13)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(44, 19)
        Me.Label33.TabIndex = 63
        Me.Label33.Text = "Detail"
        'txtm1
        Me.txtm1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtm1.Location = New System.Drawing.Point(725, 35)
        Me.txtm1.Name = "txtm1"
        Me.txtm1.ReadOnly = True
        Me.txtm1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtm1.Size = New System.Drawing.Size(148, 22)
        Me.txtm1.TabIndex = 62
        Me.txtm1.Text = "0"
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(721, 13)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(46, 19)
        Me.Label31.TabIndex = 61
        Me.Label31.Text = "MOb:"
        'txtpincode
        Me.txtpincode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtpincode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpincode.Location = New System.Drawing.Point(571, 35)
        Me.txtpincode.Name = "txtpincode"
        Me.txtpincode.ReadOnly = True
        Me.txtpincode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtpincode.Size = New System.Drawing.Size(148, 22)
        Me.txtpincode.TabIndex = 60
        Me.txtpincode.Text = "0"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(567, 13)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(66, 19)
        Me.Label20.TabIndex = 59
        Me.Label20.Text = "Pin Code"
        'TextBox4
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(290, 35)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox4.Size = New System.Drawing.Size(277, 22)
        Me.TextBox4.TabIndex = 58
        Me.TextBox4.Text = "0"
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(286, 13)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 19)
        Me.Label17.TabIndex = 57
        Me.Label17.Text = "Address"
        'TextBox3
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(19, 35)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox3.Size = New System.Drawing.Size(254, 22)
        Me.TextBox3.TabIndex = 56
        Me.TextBox3.Text = "0"
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(15, 13)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(128, 19)
        Me.Label16.TabIndex = 55
        Me.Label16.Text = "Orgnanisation name"
        'TabPage4
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.Label14)
        Me.TabPage4.Controls.Add(Me.txtremarks)
        Me.TabPage4.Controls.Add(Me.RichTextBoxhistory)
        Me.TabPage4.Controls.Add(Me.Label13)
        Me.TabPage4.Controls.Add(Me.RichTextBoxsym)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1112, 273)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Comments"
        Me.TabPage4.UseVisualStyleBackColor = True
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(11, 106)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(132, 15)
        Me.Label15.TabIndex = 64
        Me.Label15.Text = "History Of Past illness"
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(160, 15)
        Me.Label14.TabIndex = 63
        Me.Label14.Text = "Sympotms Of Present Lines"
        'txtremarks
        Me.txtremarks.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtremarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtremarks.Location = New System.Drawing.Point(179, 235)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.ReadOnly = True
        Me.txtremarks.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtremarks.Size = New System.Drawing.Size(931, 22)
        Me.txtremarks.TabIndex = 62
        Me.txtremarks.Text = "0"
        'RichTextBoxhistory
        Me.RichTextBoxhistory.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RichTextBoxhistory.Location = New System.Drawing.Point(177, 106)
        Me.RichTextBoxhistory.Name = "RichTextBoxhistory"
        Me.RichTextBoxhistory.Size = New System.Drawing.Size(933, 100)
        Me.RichTextBoxhistory.TabIndex = 1
        Me.RichTextBoxhistory.Text = "NO ANY"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(15, 236)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 19)
        Me.Label13.TabIndex = 61
        Me.Label13.Text = "Remarks:"
        'RichTextBoxsym
        Me.RichTextBoxsym.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RichTextBoxsym.Location = New System.Drawing.Point(179, 0)
        Me.RichTextBoxsym.Name = "RichTextBoxsym"
        Me.RichTextBoxsym.Size = New System.Drawing.Size(931, 100)
        Me.RichTextBoxsym.TabIndex = 0
        Me.RichTextBoxsym.Text = "NO ANY"
        'TabPage5
        Me.TabPage5.Controls.Add(Me.GroupBox20)
        Me.TabPage5.Controls.Add(Me.GroupBox21)
        Me.TabPage5.Controls.Add(Me.GroupBox22)
        Me.TabPage5.Controls.Add(Me.GroupBox23)
        Me.TabPage5.Controls.Add(Me.GroupBox24)
        Me.TabPage5.Controls.Add(Me.GroupBox25)
        Me.TabPage5.Controls.Add(Me.GroupBox26)
        Me.TabPage5.Controls.Add(Me.GroupBox27)
        Me.TabPage5.Controls.Add(Me.GroupBox12)
        Me.TabPage5.Controls.Add(Me.GroupBox13)
        Me.TabPage5.Controls.Add(Me.GroupBox14)
        Me.TabPage5.Controls.Add(Me.GroupBox15)
        Me.TabPage5.Controls.Add(Me.GroupBox16)
        Me.TabPage5.Controls.Add(Me.GroupBox17)
        Me.TabPage5.Controls.Add(Me.GroupBox18)
        Me.TabPage5.Controls.Add(Me.GroupBox19)
        Me.TabPage5.Controls.Add(Me.GroupBox11)
        Me.TabPage5.Controls.Add(Me.GroupBox10)
        Me.TabPage5.Controls.Add(Me.GroupBox9)
        Me.TabPage5.Controls.Add(Me.GroupBox8)
        Me.TabPage5.Controls.Add(Me.GroupBox7)
        Me.TabPage5.Controls.Add(Me.GroupBox6)
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        Me.TabPage5.Controls.Add(Me.GroupBox4)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1112, 273)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Room Booked Info . .  .. "
        Me.TabPage5.UseVisualStyleBackColor = True
        'GroupBox20
        Me.GroupBox20.Controls.Add(Me.Label92)
        Me.GroupBox20.Controls.Add(Me.Label93)
        Me.GroupBox20.Controls.Add(Me.Button19)
        Me.GroupBox20.Controls.Add(Me.Label94)
        Me.GroupBox20.Location = New System.Drawing.Point(977, 179)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox20.TabIndex = 25
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "-"
        'Label92
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(5, 65)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(16, 16)
        Me.Label92.TabIndex = 3
        Me.Label92.Text = "0"
        'Label93
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(73, 45)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(16, 16)
        Me.Label93.TabIndex = 2
        Me.Label93.Text = "0"
        'Button19
        Me.Button19.Location = New System.Drawing.Point(3, 10)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(133, 32)
        Me.Button19.TabIndex = 0
        Me.Button19.Text = "Bed-1"
        Me.Button19.UseVisualStyleBackColor = True
        'Label94
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(4, 45)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(70, 16)
        Me.Label94.TabIndex = 1
        Me.Label94.Text = "Reg No:-"
        'GroupBox21
        Me.GroupBox21.Controls.Add(Me.Label95)
        Me.GroupBox21.Controls.Add(Me.Label96)
        Me.GroupBox21.Controls.Add(Me.Button20)
        Me.GroupBox21.Controls.Add(Me.Label97)
        Me.GroupBox21.Location = New System.Drawing.Point(840, 179)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox21.TabIndex = 21
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "-"
        'Label95
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(5, 65)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(16, 16)
        Me.Label95.TabIndex = 3
        Me.Label95.Text = "0"
        'Label96
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(73, 45)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(16, 16)
        Me.Label96.TabIndex = 2
        Me.Label96.Text = "0"
        'Button20
        Me.Button20.Location = New System.Drawing.Point(3, 10)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(133, 32)
        Me.Button20.TabIndex = 0
        Me.Button20.Text = "Bed-1"
        Me.Button20.UseVisualStyleBackColor = True
        'Label97
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(4, 45)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(70, 16)
        Me.Label97.TabIndex = 1
        Me.Label97.Text = "Reg No:-"
        'GroupBox22
        Me.GroupBox22.Controls.Add(Me.Label98)
        Me.GroupBox22.Controls.Add(Me.Label99)
        Me.GroupBox22.Controls.Add(Me.Button21)
        Me.GroupBox22.Controls.Add(Me.Label100)
        Me.GroupBox22.Location = New System.Drawing.Point(701, 179)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox22.TabIndex = 24
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "-"
        'Label98
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(5, 65)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(16, 16)
        Me.Label98.TabIndex = 3
        Me.Label98.Text = "0"
        'Label99
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(73, 45)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(16, 16)
        Me.Label99.TabIndex = 2
        Me.Label99.Text = "0"
        'Button21
        Me.Button21.Location = New System.Drawing.Point(3, 10)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(133, 32)
        Me.Button21.TabIndex = 0
        Me.Button21.Text = "Bed-1"
        Me.Button21.UseVisualStyleBackColor = True
        'Label100
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(4, 45)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(70, 16)
        Me.Label100.TabIndex = 1
        Me.Label100.Text = "Reg No:-"
        'GroupBox23
        Me.GroupBox23.Controls.Add(Me.Label101)
        Me.GroupBox23.Controls.Add(Me.Label102)
        Me.GroupBox23.Controls.Add(Me.Button22)
        Me.GroupBox23.Controls.Add(Me.Label103)
        Me.GroupBox23.Location = New System.Drawing.Point(562, 179)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox23.TabIndex = 23
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "-"
        'Label101
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(5, 65)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(16, 16)
        Me.Label101.TabIndex = 3
        Me.Label101.Text = "0"
        'Label102
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(73, 45)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(16, 16)
        Me.Label102.TabIndex = 2
        Me.Label102.Text = "0"
        'Button22
        Me.Button22.Location = New System.Drawing.Point(3, 10)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(133, 32)
        Me.Button22.TabIndex = 0
        Me.Button22.Text = "Bed-1"
        Me.Button22.UseVisualStyleBackColor = True
        'Label103
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(4, 45)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(70, 16)
        Me.Label103.TabIndex = 1
        Me.Label103.Text = "Reg No:-"
        'GroupBox24
        Me.GroupBox24.Controls.Add(Me.Label104)
        Me.GroupBox24.Controls.Add(Me.Label105)
        Me.GroupBox24.Controls.Add(Me.Button23)
        Me.GroupBox24.Controls.Add(Me.Label106)
        Me.GroupBox24.Location = New System.Drawing.Point(423, 179)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox24.TabIndex = 22
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "-"
        'Label104
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(5, 65)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(16, 16)
        Me.Label104.TabIndex = 3
        Me.Label104.Text = "0"
        'Label105
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(73, 45)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(16, 16)
        Me.Label105.TabIndex = 2
        Me.Label105.Text = "0"
        'Button23
        Me.Button23.Location = New System.Drawing.Point(3, 10)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(133, 32)
        Me.Button23.TabIndex = 0
        Me.Button23.Text = "Bed-1"
        Me.Button23.UseVisualStyleBackColor = True
        'Label106
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(4, 45)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(70, 16)
        Me.Label106.TabIndex = 1
        Me.Label106.Text = "Reg No:-"
        'GroupBox25
        Me.GroupBox25.Controls.Add(Me.Label107)
        Me.GroupBox25.Controls.Add(Me.Label108)
        Me.GroupBox25.Controls.Add(Me.Button24)
        Me.GroupBox25.Controls.Add(Me.Label109)
        Me.GroupBox25.Location = New System.Drawing.Point(285, 179)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox25.TabIndex = 20
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "-"
        'Label107
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(5, 65)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(16, 16)
        Me.Label107.TabIndex = 3
        Me.Label107.Text = "0"
        'Label108
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(73, 45)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(16, 16)
        Me.Label108.TabIndex = 2
        Me.Label108.Text = "0"
        'Button24
        Me.Button24.Location = New System.Drawing.Point(3, 10)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(133, 32)
        Me.Button24.TabIndex = 0
        Me.Button24.Text = "Bed-1"
        Me.Button24.UseVisualStyleBackColor = True
        'Label109
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(4, 45)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(70, 16)
        Me.Label109.TabIndex = 1
        Me.Label109.Text = "Reg No:-"
        'GroupBox26
        Me.GroupBox26.Controls.Add(Me.Label110)
        Me.GroupBox26.Controls.Add(Me.Label111)
        Me.GroupBox26.Controls.Add(Me.Button25)
        Me.GroupBox26.Controls.Add(Me.Label112)
        Me.GroupBox26.Location = New System.Drawing.Point(145, 179)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox26.TabIndex = 19
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "-"
        'Label110
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(5, 65)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(16, 16)
        Me.Label110.TabIndex = 3
        Me.Label110.Text = "0"
        'Label111
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(73, 45)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(16, 16)
        Me.Label111.TabIndex = 2
        Me.Label111.Text = "0"
        'Button25
        Me.Button25.Location = New System.Drawing.Point(3, 10)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(133, 32)
        Me.Button25.TabIndex = 0
        Me.Button25.Text = "Bed-1"
        Me.Button25.UseVisualStyleBackColor = True
        'Label112
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(4, 45)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(70, 16)
        Me.Label112.TabIndex = 1
        Me.Label112.Text = "Reg No:-"
        'GroupBox27
        Me.GroupBox27.Controls.Add(Me.Label113)
        Me.GroupBox27.Controls.Add(Me.Label114)
        Me.GroupBox27.Controls.Add(Me.Button26)
        Me.GroupBox27.Controls.Add(Me.Label115)
        Me.GroupBox27.Location = New System.Drawing.Point(6, 179)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox27.TabIndex = 18
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "-"
        'Label113
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(5, 65)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(16, 16)
        Me.Label113.TabIndex = 3
        Me.Label113.Text = "0"
        'Label114
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(73, 45)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(16, 16)
        Me.Label114.TabIndex = 2
        Me.Label114.Text = "0"
        'Button26
        Me.Button26.Location = New System.Drawing.Point(3, 10)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(133, 32)
        Me.Button26.TabIndex = 0
        Me.Button26.Text = "Bed-1"
        Me.Button26.UseVisualStyleBackColor = True
        'Label115
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(4, 45)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(70, 16)
        Me.Label115.TabIndex = 1
        Me.Label115.Text = "Reg No:-"
        'GroupBox12
        Me.GroupBox12.Controls.Add(Me.Label68)
        Me.GroupBox12.Controls.Add(Me.Label69)
        Me.GroupBox12.Controls.Add(Me.Button11)
        Me.GroupBox12.Controls.Add(Me.Label70)
        Me.GroupBox12.Location = New System.Drawing.Point(975, 91)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox12.TabIndex = 17
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "-"
        'Label68
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(5, 65)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(16, 16)
        Me.Label68.TabIndex = 3
        Me.Label68.Text = "0"
        'Label69
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(71, 45)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(16, 16)
        Me.Label69.TabIndex = 2
        Me.Label69.Text = "0"
        'Button11
        Me.Button11.Location = New System.Drawing.Point(3, 10)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(133, 32)
        Me.Button11.TabIndex = 0
        Me.Button11.Text = "Bed-1"
        Me.Button11.UseVisualStyleBackColor = True
        'Label70
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(4, 45)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(70, 16)
        Me.Label70.TabIndex = 1
        Me.Label70.Text = "Reg No:-"
        'GroupBox13
        Me.GroupBox13.Controls.Add(Me.Label71)
        Me.GroupBox13.Controls.Add(Me.Label72)
        Me.GroupBox13.Controls.Add(Me.Button12)
        Me.GroupBox13.Controls.Add(Me.Label73)
        Me.GroupBox13.Location = New System.Drawing.Point(838, 91)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox13.TabIndex = 13
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "-"
        'Label71
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(5, 65)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(16, 16)
        Me.Label71.TabIndex = 3
        Me.Label71.Text = "0"
        'Label72
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(73, 45)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(16, 16)
        Me.Label72.TabIndex = 2
        Me.Label72.Text = "0"
        'Button12
        Me.Button12.Location = New System.Drawing.Point(3, 10)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(133, 32)
        Me.Button12.TabIndex = 0
        Me.Button12.Text = "Bed-1"
        Me.Button12.UseVisualStyleBackColor = True
        'Label73
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(4, 45)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(70, 16)
        Me.Label73.TabIndex = 1
        Me.Label73.Text = "Reg No:-"
        'GroupBox14
        Me.GroupBox14.Controls.Add(Me.Label74)
        Me.GroupBox14.Controls.Add(Me.Label75)
        Me.GroupBox14.Controls.Add(Me.Button13)
        Me.GroupBox14.Controls.Add(Me.Label76)
        Me.GroupBox14.Location = New System.Drawing.Point(699, 91)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox14.TabIndex = 16
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "-"
        'Label74
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(5, 65)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(16, 16)
        Me.Label74.TabIndex = 3
        Me.Label74.Text = "0"
        'Label75
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(73, 45)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(16, 16)
        Me.Label75.TabIndex = 2
        Me.Label75.Text = "0"
        'Button13
        Me.Button13.Location = New System.Drawing.Point(3, 10)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(133, 32)
        Me.Button13.TabIndex = 0
        Me.Button13.Text = "Bed-1"
        Me.Button13.UseVisualStyleBackColor = True
        'Label76
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(4, 45)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(70, 16)
        Me.Label76.TabIndex = 1
        Me.Label76.Text = "Reg No:-"
        'GroupBox15
        Me.GroupBox15.Controls.Add(Me.Label77)
        Me.GroupBox15.Controls.Add(Me.Label78)
        Me.GroupBox15.Controls.Add(Me.Button14)
        Me.GroupBox15.Controls.Add(Me.Label79)
        Me.GroupBox15.Location = New System.Drawing.Point(560, 91)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox15.TabIndex = 15
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "-"
        'Label77
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(5, 65)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(16, 16)
        Me.Label77.TabIndex = 3
        Me.Label77.Text = "0"
        'Label78
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(73, 45)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(16, 16)
        Me.Label78.TabIndex = 2
        Me.Label78.Text = "0"
        'Button14
        Me.Button14.Location = New System.Drawing.Point(3, 10)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(133, 32)
        Me.Button14.TabIndex = 0
        Me.Button14.Text = "Bed-1"
        Me.Button14.UseVisualStyleBackColor = True
        'Label79
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(4, 45)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(70, 16)
        Me.Label79.TabIndex = 1
        Me.Label79.Text = "Reg No:-"
        'GroupBox16
        Me.GroupBox16.Controls.Add(Me.Label80)
        Me.GroupBox16.Controls.Add(Me.Label81)
        Me.GroupBox16.Controls.Add(Me.Button15)
        Me.GroupBox16.Controls.Add(Me.Label82)
        Me.GroupBox16.Location = New System.Drawing.Point(421, 91)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox16.TabIndex = 14
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "-"
        'Label80
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(5, 65)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(16, 16)
        Me.Label80.TabIndex = 3
        Me.Label80.Text = "0"
        'Label81
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(73, 45)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(16, 16)
        Me.Label81.TabIndex = 2
        Me.Label81.Text = "0"
        'Button15
        Me.Button15.Location = New System.Drawing.Point(3, 10)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(133, 32)
        Me.Button15.TabIndex = 0
        Me.Button15.Text = "Bed-1"
        Me.Button15.UseVisualStyleBackColor = True
        'Label82
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(4, 45)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(70, 16)
        Me.Label82.TabIndex = 1
        Me.Label82.Text = "Reg No:-"
        'GroupBox17
        Me.GroupBox17.Controls.Add(Me.Label83)
        Me.GroupBox17.Controls.Add(Me.Label84)
        Me.GroupBox17.Controls.Add(Me.Button16)
        Me.GroupBox17.Controls.Add(Me.Label85)
        Me.GroupBox17.Location = New System.Drawing.Point(283, 91)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox17.TabIndex = 12
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "-"
        'Label83
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(5, 65)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(16, 16)
        Me.Label83.TabIndex = 3
        Me.Label83.Text = "0"
        'Label84
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(73, 45)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(16, 16)
        Me.Label84.TabIndex = 2
        Me.Label84.Text = "0"
        'Button16
        Me.Button16.Location = New System.Drawing.Point(3, 10)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(133, 32)
        Me.Button16.TabIndex = 0
        Me.Button16.Text = "Bed-1"
        Me.Button16.UseVisualStyleBackColor = True
        'Label85
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(4, 45)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(70, 16)
        Me.Label85.TabIndex = 1
        Me.Label85.Text = "Reg No:-"
        'GroupBox18
        Me.GroupBox18.Controls.Add(Me.Label86)
        Me.GroupBox18.Controls.Add(Me.Label87)
        Me.GroupBox18.Controls.Add(Me.Button17)
        Me.GroupBox18.Controls.Add(Me.Label88)
        Me.GroupBox18.Location = New System.Drawing.Point(143, 91)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox18.TabIndex = 11
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "-"
        'Label86
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(5, 65)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(16, 16)
        Me.Label86.TabIndex = 3
        Me.Label86.Text = "0"
        'Label87
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(73, 45)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(16, 16)
        Me.Label87.TabIndex = 2
        Me.Label87.Text = "0"
        'Button17
        Me.Button17.Location = New System.Drawing.Point(3, 10)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(133, 32)
        Me.Button17.TabIndex = 0
        Me.Button17.Text = "Bed-1"
        Me.Button17.UseVisualStyleBackColor = True
        'Label88
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(4, 45)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(70, 16)
        Me.Label88.TabIndex = 1
        Me.Label88.Text = "Reg No:-"
        'GroupBox19
        Me.GroupBox19.Controls.Add(Me.Label89)
        Me.GroupBox19.Controls.Add(Me.Label90)
        Me.GroupBox19.Controls.Add(Me.Button18)
        Me.GroupBox19.Controls.Add(Me.Label91)
        Me.GroupBox19.Location = New System.Drawing.Point(4, 91)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox19.TabIndex = 10
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "-"
        'Label89
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(5, 65)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(16, 16)
        Me.Label89.TabIndex = 3
        Me.Label89.Text = "0"
        'Label90
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(73, 45)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(16, 16)
        Me.Label90.TabIndex = 2
        Me.Label90.Text = "0"
        'Button18
        Me.Button18.Location = New System.Drawing.Point(3, 10)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(133, 32)
        Me.Button18.TabIndex = 0
        Me.Button18.Text = "Bed-1"
        Me.Button18.UseVisualStyleBackColor = True
        'Label91
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(4, 45)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(70, 16)
        Me.Label91.TabIndex = 1
        Me.Label91.Text = "Reg No:-"
        'GroupBox11
        Me.GroupBox11.Controls.Add(Me.Label65)
        Me.GroupBox11.Controls.Add(Me.Label66)
        Me.GroupBox11.Controls.Add(Me.Button10)
        Me.GroupBox11.Controls.Add(Me.Label67)
        Me.GroupBox11.Location = New System.Drawing.Point(975, 4)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox11.TabIndex = 9
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "-"
        'Label65
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(5, 65)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(16, 16)
        Me.Label65.TabIndex = 3
        Me.Label65.Text = "0"
        'Label66
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(73, 45)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(16, 16)
        Me.Label66.TabIndex = 2
        Me.Label66.Text = "0"
        'Button10
        Me.Button10.Location = New System.Drawing.Point(3, 10)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(133, 32)
        Me.Button10.TabIndex = 0
        Me.Button10.Text = "Bed-1"
        Me.Button10.UseVisualStyleBackColor = True
        'Label67
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(4, 45)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(70, 16)
        Me.Label67.TabIndex = 1
        Me.Label67.Text = "Reg No:-"
        'GroupBox10
        Me.GroupBox10.Controls.Add(Me.Label62)
        Me.GroupBox10.Controls.Add(Me.Label63)
        Me.GroupBox10.Controls.Add(Me.Button9)
        Me.GroupBox10.Controls.Add(Me.Label64)
        Me.GroupBox10.Location = New System.Drawing.Point(838, 4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox10.TabIndex = 5
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "-"
        'Label62
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(5, 65)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(16, 16)
        Me.Label62.TabIndex = 3
        Me.Label62.Text = "0"
        'Label63
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(73, 45)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(16, 16)
        Me.Label63.TabIndex = 2
        Me.Label63.Text = "0"
        'Button9
        Me.Button9.Location = New System.Drawing.Point(3, 10)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(133, 32)
        Me.Button9.TabIndex = 0
        Me.Button9.Text = "Bed-1"
        Me.Button9.UseVisualStyleBackColor = True
        'Label64
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(4, 45)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(70, 16)
        Me.Label64.TabIndex = 1
        Me.Label64.Text = "Reg No:-"
        'GroupBox9
        Me.GroupBox9.Controls.Add(Me.Label59)
        Me.GroupBox9.Controls.Add(Me.Label60)
        Me.GroupBox9.Controls.Add(Me.Button8)
        Me.GroupBox9.Controls.Add(Me.Label61)
        Me.GroupBox9.Location = New System.Drawing.Point(699, 4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox9.TabIndex = 8
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "-"
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(5, 65)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(16, 16)
        Me.Label59.TabIndex = 3
        Me.Label59.Text = "0"
        'Label60
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(73, 45)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(16, 16)
        Me.Label60.TabIndex = 2
        Me.Label60.Text = "0"
        'Button8
        Me.Button8.Location = New System.Drawing.Point(3, 10)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(133, 32)
        Me.Button8.TabIndex = 0
        Me.Button8.Text = "Bed-1"
        Me.Button8.UseVisualStyleBackColor = True
        'Label61
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(4, 45)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(70, 16)
        Me.Label61.TabIndex = 1
        Me.Label61.Text = "Reg No:-"
        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.Label56)
        Me.GroupBox8.Controls.Add(Me.Label57)
        Me.GroupBox8.Controls.Add(Me.Button7)
        Me.GroupBox8.Controls.Add(Me.Label58)
        Me.GroupBox8.Location = New System.Drawing.Point(560, 4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox8.TabIndex = 7
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "-"
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(5, 65)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(16, 16)
        Me.Label56.TabIndex = 3
        Me.Label56.Text = "0"
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(73, 45)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(16, 16)
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "0"
        'Button7
        Me.Button7.Location = New System.Drawing.Point(3, 10)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(133, 32)
        Me.Button7.TabIndex = 0
        Me.Button7.Text = "Bed-1"
        Me.Button7.UseVisualStyleBackColor = True
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(4, 45)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(70, 16)
        Me.Label58.TabIndex = 1
        Me.Label58.Text = "Reg No:-"
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.Label53)
        Me.GroupBox7.Controls.Add(Me.Label54)
        Me.GroupBox7.Controls.Add(Me.Button6)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Location = New System.Drawing.Point(421, 4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "-"
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(5, 65)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(16, 16)
        Me.Label53.TabIndex = 3
        Me.Label53.Text = "0"
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(73, 45)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(16, 16)
        Me.Label54.TabIndex = 2
        Me.Label54.Text = "0"
        'Button6
        Me.Button6.Location = New System.Drawing.Point(3, 10)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(133, 32)
        Me.Button6.TabIndex = 0
        Me.Button6.Text = "Bed-1"
        Me.Button6.UseVisualStyleBackColor = True
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(4, 45)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(70, 16)
        Me.Label55.TabIndex = 1
        Me.Label55.Text = "Reg No:-"
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.Label51)
        Me.GroupBox6.Controls.Add(Me.Button5)
        Me.GroupBox6.Controls.Add(Me.Label52)
        Me.GroupBox6.Location = New System.Drawing.Point(283, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "-"
        'Label50
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(5, 65)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(16, 16)
        Me.Label50.TabIndex = 3
        Me.Label50.Text = "0"
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(73, 45)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(16, 16)
        Me.Label51.TabIndex = 2
        Me.Label51.Text = "0"
        'Button5
        Me.Button5.Location = New System.Drawing.Point(3, 10)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(133, 32)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "Bed-1"
        Me.Button5.UseVisualStyleBackColor = True
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(4, 45)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(70, 16)
        Me.Label52.TabIndex = 1
        Me.Label52.Text = "Reg No:-"
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.Button3)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Location = New System.Drawing.Point(143, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "-"
        'Label47
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(5, 65)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(16, 16)
        Me.Label47.TabIndex = 3
        Me.Label47.Text = "0"
        'Label48
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(73, 45)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(16, 16)
        Me.Label48.TabIndex = 2
        Me.Label48.Text = "0"
        'Button3
        Me.Button3.Location = New System.Drawing.Point(3, 10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(133, 32)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "Bed-1"
        Me.Button3.UseVisualStyleBackColor = True
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(4, 45)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(70, 16)
        Me.Label49.TabIndex = 1
        Me.Label49.Text = "Reg No:-"
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.btn1)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(137, 86)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "-"
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(5, 65)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(16, 16)
        Me.Label46.TabIndex = 3
        Me.Label46.Text = "0"
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(73, 45)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(16, 16)
        Me.Label45.TabIndex = 2
        Me.Label45.Text = "0"
        'btn1
        Me.btn1.Location = New System.Drawing.Point(3, 10)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(133, 32)
        Me.btn1.TabIndex = 0
        Me.btn1.Text = "Bed-1"
        Me.btn1.UseVisualStyleBackColor = True
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(4, 45)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(70, 16)
        Me.Label44.TabIndex = 1
        Me.Label44.Text = "Reg No:-"
        'RadioButton1
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.White
        Me.RadioButton1.Location = New System.Drawing.Point(533, 8)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(135, 20)
        Me.RadioButton1.TabIndex = 78
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Non-Vegeterian"
        Me.RadioButton1.UseVisualStyleBackColor = True
        'RadioButton2
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.White
        Me.RadioButton2.Location = New System.Drawing.Point(672, 8)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(102, 20)
        Me.RadioButton2.TabIndex = 79
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Vegeterian"
        Me.RadioButton2.UseVisualStyleBackColor = True
        'BTNDELETE
        Me.BTNDELETE.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BTNDELETE.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BTNDELETE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNDELETE.Location = New System.Drawing.Point(1038, 6)
        Me.BTNDELETE.Name = "BTNDELETE"
        Me.BTNDELETE.Size = New System.Drawing.Size(80, 28)
        Me.BTNDELETE.TabIndex = 46
        Me.BTNDELETE.Text = "&Delete"
        Me.BTNDELETE.UseVisualStyleBackColor = False
        'Button4
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(960, 6)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(79, 28)
        Me.Button4.TabIndex = 45
        Me.Button4.Text = "&Back"
        Me.Button4.UseVisualStyleBackColor = False
        'BTNEDIT
        Me.BTNEDIT.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BTNEDIT.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BTNEDIT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNEDIT.Location = New System.Drawing.Point(874, 6)
        Me.BTNEDIT.Name = "BTNEDIT"
        Me.BTNEDIT.Size = New System.Drawing.Size(86, 28)
        Me.BTNEDIT.TabIndex = 44
        Me.BTNEDIT.Text = "&Update"
        Me.BTNEDIT.UseVisualStyleBackColor = False
        'btndone
        Me.btndone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btndone.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btndone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndone.Location = New System.Drawing.Point(775, 7)
        Me.btndone.Name = "btndone"
        Me.btndone.Size = New System.Drawing.Size(100, 27)
        Me.btndone.TabIndex = 43
        Me.btndone.Text = "&Save"
        Me.btndone.UseVisualStyleBackColor = False
        'CheckBox6
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.ForeColor = System.Drawing.Color.White
        Me.CheckBox6.Location = New System.Drawing.Point(411, 10)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(117, 19)
        Me.CheckBox6.TabIndex = 220
        Me.CheckBox6.Text = "View Setting .."
        Me.CheckBox6.UseVisualStyleBackColor = False
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(6, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(114, 16)
        Me.Label5.TabIndex = 218
        Me.Label5.Text = "Make user Name."
        'lblusermake
        Me.lblusermake.AutoSize = True
        Me.lblusermake.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblusermake.ForeColor = System.Drawing.Color.White
        Me.lblusermake.Location = New System.Drawing.Point(131, 13)
        Me.lblusermake.Name = "lblusermake"
        Me.lblusermake.Size = New System.Drawing.Size(102, 16)
        Me.lblusermake.TabIndex = 219
        Me.lblusermake.Text = "makeusername"
        'TextBox5
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(313, 35)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox5.Size = New System.Drawing.Size(254, 22)
        Me.TextBox5.TabIndex = 58
        Me.TextBox5.Text = "0"
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(309, 13)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 19)
        Me.Label18.TabIndex = 57
        Me.Label18.Text = "Address"
        'TextBox6
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(19, 35)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox6.Size = New System.Drawing.Size(254, 22)
        Me.TextBox6.TabIndex = 56
        Me.TextBox6.Text = "0"
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(15, 13)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(128, 19)
        Me.Label19.TabIndex = 55
        Me.Label19.Text = "Orgnanisation name"
        'datetimepicker1admitt
        Me.datetimepicker1admitt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datetimepicker1admitt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimepicker1admitt.Location = New System.Drawing.Point(170, 47)
        Me.datetimepicker1admitt.Margin = New System.Windows.Forms.Padding(4)
        Me.datetimepicker1admitt.Name = "datetimepicker1admitt"
        Me.datetimepicker1admitt.Size = New System.Drawing.Size(127, 26)
        Me.datetimepicker1admitt.TabIndex = 2
        'CheckBox1
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(1204, 11)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(126, 20)
        Me.CheckBox1.TabIndex = 89
        Me.CheckBox1.Text = "Extra Field Show"
        Me.CheckBox1.UseVisualStyleBackColor = True
        'CheckBox2
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(1204, 33)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(128, 20)
        Me.CheckBox2.TabIndex = 90
        Me.CheckBox2.Text = "Patient Info Show"
        Me.CheckBox2.UseVisualStyleBackColor = True
        'CheckBox3
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(1203, 56)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(162, 20)
        Me.CheckBox3.TabIndex = 93
        Me.CheckBox3.Text = "Patient Short Info Show"
        Me.CheckBox3.UseVisualStyleBackColor = True
        'GroupBox3
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.lblsavetype)
        Me.GroupBox3.Controls.Add(Me.TextBox14)
        Me.GroupBox3.Controls.Add(Me.Label43)
        Me.GroupBox3.Controls.Add(Me.TextBox13)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.txtpatientipdno)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.txtpatientregno)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.TextBox12)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Location = New System.Drawing.Point(0, 643)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1121, 107)
        Me.GroupBox3.TabIndex = 95
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Patient Short Info "
        'TextBox14
        Me.TextBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(370, 41)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox14.Size = New System.Drawing.Size(212, 15)
        Me.TextBox14.TabIndex = 103
        Me.TextBox14.Text = "-"
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(317, 38)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(43, 19)
        Me.Label43.TabIndex = 102
        Me.Label43.Text = "Add :"
        'TextBox13
        Me.TextBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(615, 15)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox13.Size = New System.Drawing.Size(134, 15)
        Me.TextBox13.TabIndex = 101
        Me.TextBox13.Text = "-"
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(586, 12)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(26, 19)
        Me.Label42.TabIndex = 100
        Me.Label42.Text = "M:"
        'txtpatientipdno
        Me.txtpatientipdno.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtpatientipdno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtpatientipdno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpatientipdno.Location = New System.Drawing.Point(258, 42)
        Me.txtpatientipdno.Name = "txtpatientipdno"
        Me.txtpatientipdno.Size = New System.Drawing.Size(54, 13)
        Me.txtpatientipdno.TabIndex = 99
        Me.txtpatientipdno.Text = "-"
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(127, 37)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(131, 19)
        Me.Label40.TabIndex = 98
        Me.Label40.Text = "Patient IPD NO No"
        'txtpatientregno
        Me.txtpatientregno.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtpatientregno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtpatientregno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpatientregno.Location = New System.Drawing.Point(258, 14)
        Me.txtpatientregno.Name = "txtpatientregno"
        Me.txtpatientregno.Size = New System.Drawing.Size(54, 13)
        Me.txtpatientregno.TabIndex = 97
        Me.txtpatientregno.Text = "-"
        'Label38
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(127, 11)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(102, 19)
        Me.Label38.TabIndex = 96
        Me.Label38.Text = "Patient Reg No"
        'TextBox12
        Me.TextBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(370, 15)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox12.Size = New System.Drawing.Size(212, 15)
        Me.TextBox12.TabIndex = 92
        Me.TextBox12.Text = "-"
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(316, 12)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(53, 19)
        Me.Label41.TabIndex = 91
        Me.Label41.Text = "Name :"
        'CheckBox4
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(1204, 80)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(182, 20)
        Me.CheckBox4.TabIndex = 96
        Me.CheckBox4.Text = "Patient Room Status Short"
        Me.CheckBox4.UseVisualStyleBackColor = True
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(670, 46)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(188, 24)
        Me.Label7.TabIndex = 104
        Me.Label7.Text = "<--    Booked     --- >"
        'Timer1
        Me.Timer1.Enabled = True
        'Label117
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(6, 17)
        Me.Label117.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(128, 20)
        Me.Label117.TabIndex = 222
        Me.Label117.Text = "Entry No/IPD NO"
        'Label119
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(153, 14)
        Me.Label119.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(16, 24)
        Me.Label119.TabIndex = 223
        Me.Label119.Text = ":"
        'Label120
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(152, 46)
        Me.Label120.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(16, 24)
        Me.Label120.TabIndex = 224
        Me.Label120.Text = ":"
        'Label121
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(151, 80)
        Me.Label121.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(16, 24)
        Me.Label121.TabIndex = 225
        Me.Label121.Text = ":"
        'Label122
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(462, 10)
        Me.Label122.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(16, 24)
        Me.Label122.TabIndex = 226
        Me.Label122.Text = ":"
        'Label124
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(461, 82)
        Me.Label124.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(16, 24)
        Me.Label124.TabIndex = 228
        Me.Label124.Text = ":"
        'Label125
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(462, 44)
        Me.Label125.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(16, 24)
        Me.Label125.TabIndex = 229
        Me.Label125.Text = ":"
        'txtregnumber
        Me.txtregnumber.BackColor = System.Drawing.Color.Aqua
        Me.txtregnumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtregnumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtregnumber.Location = New System.Drawing.Point(170, 80)
        Me.txtregnumber.Name = "txtregnumber"
        Me.txtregnumber.Size = New System.Drawing.Size(127, 22)
        Me.txtregnumber.TabIndex = 230
        'chkroombookonoff
        Me.chkroombookonoff.AutoSize = True
        Me.chkroombookonoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkroombookonoff.Location = New System.Drawing.Point(1205, 102)
        Me.chkroombookonoff.Name = "chkroombookonoff"
        Me.chkroombookonoff.Size = New System.Drawing.Size(144, 20)
        Me.chkroombookonoff.TabIndex = 231
        Me.chkroombookonoff.Text = "Room Booked Msg"
        Me.chkroombookonoff.UseVisualStyleBackColor = True
        'Label129
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.White
        Me.Label129.Location = New System.Drawing.Point(256, 13)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(135, 16)
        Me.Label129.TabIndex = 240
        Me.Label129.Text = "New Room/Type : F3"
        'Panel1
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label117)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.cmbroomtype)
        Me.Panel1.Controls.Add(Me.Cmbroomname)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtroomcharge)
        Me.Panel1.Controls.Add(Me.datetimepicker1admitt)
        Me.Panel1.Controls.Add(Me.cmbipdentrynumber)
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Controls.Add(Me.txtregnumber)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label125)
        Me.Panel1.Controls.Add(Me.Label119)
        Me.Panel1.Controls.Add(Me.Label124)
        Me.Panel1.Controls.Add(Me.Label120)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label121)
        Me.Panel1.Controls.Add(Me.Label122)
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1120, 441)
        Me.Panel1.TabIndex = 241
        'GroupBox1
        Me.GroupBox1.BackColor = System.Drawing.Color.Teal
        Me.GroupBox1.Controls.Add(Me.btndone)
        Me.GroupBox1.Controls.Add(Me.BTNDELETE)
        Me.GroupBox1.Controls.Add(Me.Label129)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.CheckBox6)
        Me.GroupBox1.Controls.Add(Me.BTNEDIT)
        Me.GroupBox1.Controls.Add(Me.lblusermake)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 443)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(1121, 37)
        Me.GroupBox1.TabIndex = 231
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "----"
        'lblsavetype
        Me.lblsavetype.AutoSize = True
        Me.lblsavetype.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsavetype.Location = New System.Drawing.Point(1041, 12)
        Me.lblsavetype.Name = "lblsavetype"
        Me.lblsavetype.Size = New System.Drawing.Size(21, 19)
        Me.lblsavetype.TabIndex = 240
        Me.lblsavetype.Text = "N"
        'Roombooking
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1335, 749)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.chkroombookonoff)
        Me.Controls.Add(Me.groupparyinfo1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBox4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Roombooking"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Roombooking"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.groupparyinfo1.ResumeLayout(False)
        Me.groupparyinfo1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.DataGridView1generalexa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataGridView2lacalexa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
