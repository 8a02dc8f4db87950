Partial Class testdonereport
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtremarks1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.groupparyinfo1 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtroomno = New System.Windows.Forms.TextBox()
        Me.txtmail = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtpaidfee = New System.Windows.Forms.TextBox()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.txtstate = New System.Windows.Forms.TextBox()
        Me.txtcity = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.datetimetxtdateofbirth = New System.Windows.Forms.DateTimePicker()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.txtweight = New System.Windows.Forms.TextBox()
        Me.txtheight = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtnameofrelation = New System.Windows.Forms.TextBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cmbregno = New System.Windows.Forms.ComboBox()
        Me.cmbdoctorname = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.MaskedTextimetime = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmbnameof = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BTNDELETE = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.BTNEDIT = New System.Windows.Forms.Button()
        Me.btndone = New System.Windows.Forms.Button()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmbtestname = New System.Windows.Forms.ComboBox()
        Me.txtnetcost = New System.Windows.Forms.TextBox()
        Me.cmbtax = New System.Windows.Forms.ComboBox()
        Me.txttestcharge = New System.Windows.Forms.TextBox()
        Me.txtcode = New System.Windows.Forms.TextBox()
        Me.cmbgroup = New System.Windows.Forms.ComboBox()
        Me.txttestid = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbidnumber = New System.Windows.Forms.ComboBox()
        Me.TXTREGNO = New System.Windows.Forms.TextBox()
        Me.cmbpersonname = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker1time = New System.Windows.Forms.DateTimePicker()
        Me.grouppatient = New System.Windows.Forms.GroupBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.lblsearch = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DataGridView1idnumber = New System.Windows.Forms.DataGridView()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.groupregno = New System.Windows.Forms.GroupBox()
        Me.lblregno = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.DataGridView1regno = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.DateTimePicker1reportdate = New System.Windows.Forms.DateTimePicker()
        Me.txtname1 = New System.Windows.Forms.TextBox()
        Me.txtadd1 = New System.Windows.Forms.TextBox()
        Me.txtadd2 = New System.Windows.Forms.TextBox()
        Me.groupparyinfo1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.MaskedTextimetime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.grouppatient.SuspendLayout()
        CType(Me.DataGridView1idnumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupregno.SuspendLayout()
        CType(Me.DataGridView1regno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtremarks1
        '
        Me.txtremarks1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.txtremarks1.Location = New System.Drawing.Point(119, 162)
        Me.txtremarks1.Name = "txtremarks1"
        Me.txtremarks1.Size = New System.Drawing.Size(144, 20)
        Me.txtremarks1.TabIndex = 7
        Me.txtremarks1.Text = "No Any"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(13, 161)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 16)
        Me.Label8.TabIndex = 68
        Me.Label8.Text = "Remarks"
        '
        'groupparyinfo1
        '
        Me.groupparyinfo1.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.groupparyinfo1.Controls.Add(Me.Button6)
        Me.groupparyinfo1.Controls.Add(Me.Label9)
        Me.groupparyinfo1.Controls.Add(Me.txtroomno)
        Me.groupparyinfo1.Controls.Add(Me.txtmail)
        Me.groupparyinfo1.Controls.Add(Me.Label32)
        Me.groupparyinfo1.Controls.Add(Me.Label31)
        Me.groupparyinfo1.Controls.Add(Me.txtpaidfee)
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
        Me.groupparyinfo1.Location = New System.Drawing.Point(270, 6)
        Me.groupparyinfo1.Name = "groupparyinfo1"
        Me.groupparyinfo1.Size = New System.Drawing.Size(849, 166)
        Me.groupparyinfo1.TabIndex = 75
        Me.groupparyinfo1.TabStop = False
        Me.groupparyinfo1.Text = "Detail"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(754, 129)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(87, 38)
        Me.Button6.TabIndex = 61
        Me.Button6.TabStop = False
        Me.Button6.Text = "Receipt"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label9.Location = New System.Drawing.Point(578, 138)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 22)
        Me.Label9.TabIndex = 60
        Me.Label9.Text = "Due Amt :"
        '
        'txtroomno
        '
        Me.txtroomno.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.txtroomno.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtroomno.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtroomno.Location = New System.Drawing.Point(675, 136)
        Me.txtroomno.Name = "txtroomno"
        Me.txtroomno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtroomno.Size = New System.Drawing.Size(78, 29)
        Me.txtroomno.TabIndex = 14
        Me.txtroomno.Text = "0.00"
        '
        'txtmail
        '
        Me.txtmail.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.txtmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmail.Location = New System.Drawing.Point(477, 108)
        Me.txtmail.Name = "txtmail"
        Me.txtmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtmail.Size = New System.Drawing.Size(364, 22)
        Me.txtmail.TabIndex = 12
        Me.txtmail.Text = "0"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(334, 111)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(39, 19)
        Me.Label32.TabIndex = 57
        Me.Label32.Text = "Mail:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label31.Location = New System.Drawing.Point(334, 139)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(92, 22)
        Me.Label31.TabIndex = 56
        Me.Label31.Text = "Paid Fee :"
        '
        'txtpaidfee
        '
        Me.txtpaidfee.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.txtpaidfee.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpaidfee.Location = New System.Drawing.Point(480, 134)
        Me.txtpaidfee.Name = "txtpaidfee"
        Me.txtpaidfee.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtpaidfee.Size = New System.Drawing.Size(97, 29)
        Me.txtpaidfee.TabIndex = 13
        Me.txtpaidfee.Text = "0.00"
        '
        'txtmob1
        '
        Me.txtmob1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.txtmob1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmob1.Location = New System.Drawing.Point(73, 140)
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtmob1.Size = New System.Drawing.Size(254, 22)
        Me.txtmob1.TabIndex = 5
        Me.txtmob1.Text = "0"
        '
        'txtstate
        '
        Me.txtstate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtstate.Location = New System.Drawing.Point(73, 108)
        Me.txtstate.Name = "txtstate"
        Me.txtstate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtstate.Size = New System.Drawing.Size(254, 22)
        Me.txtstate.TabIndex = 4
        Me.txtstate.Text = "NO"
        '
        'txtcity
        '
        Me.txtcity.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.txtcity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcity.Location = New System.Drawing.Point(73, 77)
        Me.txtcity.Name = "txtcity"
        Me.txtcity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtcity.Size = New System.Drawing.Size(254, 22)
        Me.txtcity.TabIndex = 3
        Me.txtcity.Text = "NO"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(10, 141)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(52, 19)
        Me.Label28.TabIndex = 51
        Me.Label28.Text = "MOB :"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(9, 108)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(53, 19)
        Me.Label29.TabIndex = 50
        Me.Label29.Text = "STATE"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(9, 79)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(51, 19)
        Me.Label30.TabIndex = 49
        Me.Label30.Text = "CITY :"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(590, 52)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 19)
        Me.Label27.TabIndex = 48
        Me.Label27.Text = "Age :"
        '
        'datetimetxtdateofbirth
        '
        Me.datetimetxtdateofbirth.AccessibleRole = System.Windows.Forms.AccessibleRole.ScrollBar
        Me.datetimetxtdateofbirth.AllowDrop = True
        Me.datetimetxtdateofbirth.CalendarForeColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Me.datetimetxtdateofbirth.CalendarMonthBackground = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.datetimetxtdateofbirth.CalendarTitleBackColor = System.Drawing.Color.Gray
        Me.datetimetxtdateofbirth.CalendarTitleForeColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.datetimetxtdateofbirth.CalendarTrailingForeColor = System.Drawing.Color.Gainsboro
        Me.datetimetxtdateofbirth.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.datetimetxtdateofbirth.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimetxtdateofbirth.Location = New System.Drawing.Point(477, 49)
        Me.datetimetxtdateofbirth.MaxDate = System.Windows.Forms.DateTimePicker.MaximumDateTime
        Me.datetimetxtdateofbirth.Name = "datetimetxtdateofbirth"
        Me.datetimetxtdateofbirth.Size = New System.Drawing.Size(112, 20)
        Me.datetimetxtdateofbirth.TabIndex = 7
        Me.datetimetxtdateofbirth.Value = New Date(2015, 5, 22, 0, 0, 0, 0)
        '
        'cmbgender
        '
        Me.cmbgender.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.cmbgender.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Items.AddRange(New Object() {"MALE", "FEMALE"})
        Me.cmbgender.Location = New System.Drawing.Point(732, 51)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbgender.Size = New System.Drawing.Size(109, 24)
        Me.cmbgender.TabIndex = 9
        Me.cmbgender.Text = "MALE"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(681, 54)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(45, 19)
        Me.Label36.TabIndex = 47
        Me.Label36.Text = "SEX :"
        '
        'txtage
        '
        Me.txtage.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.txtage.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtage.Location = New System.Drawing.Point(632, 52)
        Me.txtage.Name = "txtage"
        Me.txtage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtage.Size = New System.Drawing.Size(43, 22)
        Me.txtage.TabIndex = 8
        Me.txtage.Text = "00"
        '
        'txtweight
        '
        Me.txtweight.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.txtweight.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtweight.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtweight.Location = New System.Drawing.Point(732, 81)
        Me.txtweight.Name = "txtweight"
        Me.txtweight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtweight.Size = New System.Drawing.Size(109, 22)
        Me.txtweight.TabIndex = 11
        Me.txtweight.Text = "0.00"
        '
        'txtheight
        '
        Me.txtheight.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.txtheight.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtheight.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtheight.Location = New System.Drawing.Point(477, 79)
        Me.txtheight.Name = "txtheight"
        Me.txtheight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtheight.Size = New System.Drawing.Size(112, 22)
        Me.txtheight.TabIndex = 10
        Me.txtheight.Text = "0.00"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(593, 84)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(76, 19)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "WEIGHT :"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(333, 77)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 19)
        Me.Label25.TabIndex = 45
        Me.Label25.Text = "HEIGHT :"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(334, 47)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(127, 19)
        Me.Label26.TabIndex = 44
        Me.Label26.Text = "DATE OF BIRTH :"
        '
        'txtaddress1
        '
        Me.txtaddress1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.txtaddress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddress1.Location = New System.Drawing.Point(73, 47)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtaddress1.Size = New System.Drawing.Size(255, 22)
        Me.txtaddress1.TabIndex = 2
        Me.txtaddress1.Text = "NO ANY"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(334, 25)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(143, 15)
        Me.Label21.TabIndex = 25
        Me.Label21.Text = "NAME OF RELACTION :"
        '
        'txtnameofrelation
        '
        Me.txtnameofrelation.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.txtnameofrelation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnameofrelation.Location = New System.Drawing.Point(477, 21)
        Me.txtnameofrelation.Name = "txtnameofrelation"
        Me.txtnameofrelation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtnameofrelation.Size = New System.Drawing.Size(364, 22)
        Me.txtnameofrelation.TabIndex = 6
        Me.txtnameofrelation.Text = "NO ANY"
        '
        'txtname
        '
        Me.txtname.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.txtname.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname.Location = New System.Drawing.Point(73, 22)
        Me.txtname.Name = "txtname"
        Me.txtname.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtname.Size = New System.Drawing.Size(255, 22)
        Me.txtname.TabIndex = 1
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(10, 48)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(49, 19)
        Me.Label22.TabIndex = 22
        Me.Label22.Text = "ADD :"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(9, 22)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(62, 19)
        Me.Label23.TabIndex = 20
        Me.Label23.Text = "NAME :"
        '
        'cmbregno
        '
        Me.cmbregno.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.cmbregno.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbregno.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(120, 8)
        Me.cmbregno.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(108, 28)
        Me.cmbregno.TabIndex = 1
        Me.cmbregno.Text = "0"
        '
        'cmbdoctorname
        '
        Me.cmbdoctorname.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbdoctorname.FormattingEnabled = True
        Me.cmbdoctorname.Location = New System.Drawing.Point(119, 117)
        Me.cmbdoctorname.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbdoctorname.Name = "cmbdoctorname"
        Me.cmbdoctorname.Size = New System.Drawing.Size(144, 21)
        Me.cmbdoctorname.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 118)
        Me.Label6.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 16)
        Me.Label6.TabIndex = 74
        Me.Label6.Text = "Doctor Name:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(15, 13)
        Me.Label5.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 16)
        Me.Label5.TabIndex = 73
        Me.Label5.Text = "Reg No:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 95)
        Me.Label4.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 16)
        Me.Label4.TabIndex = 72
        Me.Label4.Text = "Time :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 72)
        Me.Label3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 16)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "Date :"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Silver
        Me.GroupBox2.Controls.Add(Me.MaskedTextimetime)
        Me.GroupBox2.Controls.Add(Me.cmbnameof)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.TextBox40)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.cmbtestname)
        Me.GroupBox2.Controls.Add(Me.txtnetcost)
        Me.GroupBox2.Controls.Add(Me.cmbtax)
        Me.GroupBox2.Controls.Add(Me.txttestcharge)
        Me.GroupBox2.Controls.Add(Me.txtcode)
        Me.GroupBox2.Controls.Add(Me.cmbgroup)
        Me.GroupBox2.Controls.Add(Me.txttestid)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 185)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1099, 507)
        Me.GroupBox2.TabIndex = 76
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Detail Of Test"
        '
        'MaskedTextimetime
        '
        Me.MaskedTextimetime.AllowUserToAddRows = False
        Me.MaskedTextimetime.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.MaskedTextimetime.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MaskedTextimetime.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5})
        Me.MaskedTextimetime.Location = New System.Drawing.Point(34, 98)
        Me.MaskedTextimetime.Name = "MaskedTextimetime"
        Me.MaskedTextimetime.RowHeadersVisible = False
        Me.MaskedTextimetime.Size = New System.Drawing.Size(863, 406)
        Me.MaskedTextimetime.TabIndex = 138
        '
        'Column1
        '
        Me.Column1.HeaderText = "Parameter"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 250
        '
        'Column2
        '
        Me.Column2.HeaderText = "Normal Value"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 250
        '
        'Column3
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column3.HeaderText = "Fill Result"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 350
        '
        'Column4
        '
        Me.Column4.HeaderText = "testdonereportidno"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        Me.Column5.HeaderText = "testidno"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'cmbnameof
        '
        Me.cmbnameof.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbnameof.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbnameof.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.cmbnameof.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbnameof.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbnameof.FormattingEnabled = True
        Me.cmbnameof.Items.AddRange(New Object() {"DIAGNOSTIC", "MEDICINE", "OPERATION", "CHECKUP", "TEMPERATURE", "OTHER"})
        Me.cmbnameof.Location = New System.Drawing.Point(930, 49)
        Me.cmbnameof.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbnameof.Name = "cmbnameof"
        Me.cmbnameof.Size = New System.Drawing.Size(159, 24)
        Me.cmbnameof.TabIndex = 14
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(855, 51)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 20)
        Me.Label17.TabIndex = 123
        Me.Label17.Text = "Name Of"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.BTNDELETE)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.BTNEDIT)
        Me.GroupBox1.Controls.Add(Me.btndone)
        Me.GroupBox1.Location = New System.Drawing.Point(898, 97)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(191, 387)
        Me.GroupBox1.TabIndex = 122
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "-"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(18, 170)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(156, 67)
        Me.Button2.TabIndex = 48
        Me.Button2.Text = "Merge test rpt"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(18, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(156, 42)
        Me.Button1.TabIndex = 47
        Me.Button1.Text = "&DONE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BTNDELETE
        '
        Me.BTNDELETE.Location = New System.Drawing.Point(29, 277)
        Me.BTNDELETE.Name = "BTNDELETE"
        Me.BTNDELETE.Size = New System.Drawing.Size(156, 42)
        Me.BTNDELETE.TabIndex = 46
        Me.BTNDELETE.Text = "Delete"
        Me.BTNDELETE.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(29, 325)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(156, 42)
        Me.Button4.TabIndex = 43
        Me.Button4.Text = "&Cancel"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'BTNEDIT
        '
        Me.BTNEDIT.Location = New System.Drawing.Point(18, 114)
        Me.BTNEDIT.Name = "BTNEDIT"
        Me.BTNEDIT.Size = New System.Drawing.Size(156, 42)
        Me.BTNEDIT.TabIndex = 44
        Me.BTNEDIT.Text = "&Edit Print"
        Me.BTNEDIT.UseVisualStyleBackColor = True
        '
        'btndone
        '
        Me.btndone.Location = New System.Drawing.Point(18, 66)
        Me.btndone.Name = "btndone"
        Me.btndone.Size = New System.Drawing.Size(156, 42)
        Me.btndone.TabIndex = 42
        Me.btndone.Text = "DONE  &PRINT"
        Me.btndone.UseVisualStyleBackColor = True
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.Blue
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.ForeColor = System.Drawing.Color.White
        Me.TextBox40.Location = New System.Drawing.Point(2, 83)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(1218, 13)
        Me.TextBox40.TabIndex = 121
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(426, 55)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 20)
        Me.Label16.TabIndex = 120
        Me.Label16.Text = "Tax % :"
        '
        'cmbtestname
        '
        Me.cmbtestname.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Me.cmbtestname.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtestname.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbtestname.FormattingEnabled = True
        Me.cmbtestname.Location = New System.Drawing.Point(135, 15)
        Me.cmbtestname.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbtestname.Name = "cmbtestname"
        Me.cmbtestname.Size = New System.Drawing.Size(286, 32)
        Me.cmbtestname.TabIndex = 8
        '
        'txtnetcost
        '
        Me.txtnetcost.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.txtnetcost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnetcost.Location = New System.Drawing.Point(697, 50)
        Me.txtnetcost.Margin = New System.Windows.Forms.Padding(4)
        Me.txtnetcost.Name = "txtnetcost"
        Me.txtnetcost.Size = New System.Drawing.Size(150, 22)
        Me.txtnetcost.TabIndex = 14
        Me.txtnetcost.Text = "0.00"
        '
        'cmbtax
        '
        Me.cmbtax.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.cmbtax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbtax.FormattingEnabled = True
        Me.cmbtax.ItemHeight = 16
        Me.cmbtax.Items.AddRange(New Object() {"0", "5", "13.5"})
        Me.cmbtax.Location = New System.Drawing.Point(487, 53)
        Me.cmbtax.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbtax.Name = "cmbtax"
        Me.cmbtax.Size = New System.Drawing.Size(76, 24)
        Me.cmbtax.TabIndex = 13
        Me.cmbtax.Text = "0"
        '
        'txttestcharge
        '
        Me.txttestcharge.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.txttestcharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttestcharge.Location = New System.Drawing.Point(331, 53)
        Me.txttestcharge.Margin = New System.Windows.Forms.Padding(4)
        Me.txttestcharge.Name = "txttestcharge"
        Me.txttestcharge.Size = New System.Drawing.Size(90, 22)
        Me.txttestcharge.TabIndex = 12
        Me.txttestcharge.Text = "0.0"
        '
        'txtcode
        '
        Me.txtcode.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.txtcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcode.Location = New System.Drawing.Point(135, 52)
        Me.txtcode.Margin = New System.Windows.Forms.Padding(4)
        Me.txtcode.Name = "txtcode"
        Me.txtcode.Size = New System.Drawing.Size(90, 22)
        Me.txtcode.TabIndex = 11
        '
        'cmbgroup
        '
        Me.cmbgroup.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.cmbgroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbgroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbgroup.FormattingEnabled = True
        Me.cmbgroup.Items.AddRange(New Object() {"DIAGNOSTIC", "MEDICINE", "OPERATION", "CHECKUP", "TEMPERATURE", "OTHER"})
        Me.cmbgroup.Location = New System.Drawing.Point(628, 20)
        Me.cmbgroup.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbgroup.Name = "cmbgroup"
        Me.cmbgroup.Size = New System.Drawing.Size(216, 24)
        Me.cmbgroup.TabIndex = 10
        '
        'txttestid
        '
        Me.txttestid.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.txttestid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttestid.Location = New System.Drawing.Point(487, 22)
        Me.txttestid.Margin = New System.Windows.Forms.Padding(4)
        Me.txttestid.Name = "txttestid"
        Me.txttestid.ReadOnly = True
        Me.txttestid.Size = New System.Drawing.Size(76, 22)
        Me.txttestid.TabIndex = 9
        Me.txttestid.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(571, 53)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(118, 20)
        Me.Label18.TabIndex = 118
        Me.Label18.Text = "Net Test Cost  :"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(233, 53)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 20)
        Me.Label20.TabIndex = 117
        Me.Label20.Text = "Test Charge :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(5, 52)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(115, 20)
        Me.Label12.TabIndex = 116
        Me.Label12.Text = "Code Of Test  :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 22)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(119, 20)
        Me.Label13.TabIndex = 115
        Me.Label13.Text = "Name Of Test  :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(563, 22)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(62, 20)
        Me.Label14.TabIndex = 114
        Me.Label14.Text = "Group :"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(429, 22)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 20)
        Me.Label15.TabIndex = 113
        Me.Label15.Text = "ID NO :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(519, 127)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 20)
        Me.Label7.TabIndex = 91
        Me.Label7.Text = "Fill Result"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(271, 124)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 22)
        Me.Label1.TabIndex = 62
        Me.Label1.Text = "Normal Value"
        '
        'cmbidnumber
        '
        Me.cmbidnumber.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.cmbidnumber.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbidnumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbidnumber.FormattingEnabled = True
        Me.cmbidnumber.Location = New System.Drawing.Point(119, 37)
        Me.cmbidnumber.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbidnumber.Name = "cmbidnumber"
        Me.cmbidnumber.Size = New System.Drawing.Size(109, 28)
        Me.cmbidnumber.TabIndex = 2
        Me.cmbidnumber.Text = "0"
        '
        'TXTREGNO
        '
        Me.TXTREGNO.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TXTREGNO.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TXTREGNO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTREGNO.Location = New System.Drawing.Point(235, 10)
        Me.TXTREGNO.Name = "TXTREGNO"
        Me.TXTREGNO.ReadOnly = True
        Me.TXTREGNO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXTREGNO.Size = New System.Drawing.Size(29, 22)
        Me.TXTREGNO.TabIndex = 61
        Me.TXTREGNO.TabStop = False
        Me.TXTREGNO.Text = "0"
        '
        'cmbpersonname
        '
        Me.cmbpersonname.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbpersonname.FormattingEnabled = True
        Me.cmbpersonname.Location = New System.Drawing.Point(118, 139)
        Me.cmbpersonname.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbpersonname.Name = "cmbpersonname"
        Me.cmbpersonname.Size = New System.Drawing.Size(144, 21)
        Me.cmbpersonname.TabIndex = 6
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(13, 140)
        Me.Label19.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(106, 16)
        Me.Label19.TabIndex = 78
        Me.Label19.Text = "Person Name:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(15, 41)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 20)
        Me.Label2.TabIndex = 82
        Me.Label2.Text = "Patient id No:"
        '
        'DateTimePicker1time
        '
        Me.DateTimePicker1time.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1time.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker1time.Location = New System.Drawing.Point(120, 93)
        Me.DateTimePicker1time.Name = "DateTimePicker1time"
        Me.DateTimePicker1time.Size = New System.Drawing.Size(108, 21)
        Me.DateTimePicker1time.TabIndex = 4
        '
        'grouppatient
        '
        Me.grouppatient.BackColor = System.Drawing.Color.Gray
        Me.grouppatient.Controls.Add(Me.LinkLabel2)
        Me.grouppatient.Controls.Add(Me.lblsearch)
        Me.grouppatient.Controls.Add(Me.Button3)
        Me.grouppatient.Controls.Add(Me.DataGridView1idnumber)
        Me.grouppatient.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grouppatient.ForeColor = System.Drawing.Color.Yellow
        Me.grouppatient.Location = New System.Drawing.Point(217, 6)
        Me.grouppatient.Name = "grouppatient"
        Me.grouppatient.Size = New System.Drawing.Size(655, 220)
        Me.grouppatient.TabIndex = 83
        Me.grouppatient.TabStop = False
        Me.grouppatient.Text = "Search patient.."
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.Color.Gray
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Yellow
        Me.LinkLabel2.Location = New System.Drawing.Point(221, 248)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(191, 16)
        Me.LinkLabel2.TabIndex = 86
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "CONFIRM TEST BOOKING"
        '
        'lblsearch
        '
        Me.lblsearch.AutoSize = True
        Me.lblsearch.BackColor = System.Drawing.Color.Transparent
        Me.lblsearch.Location = New System.Drawing.Point(6, 253)
        Me.lblsearch.Name = "lblsearch"
        Me.lblsearch.Size = New System.Drawing.Size(0, 16)
        Me.lblsearch.TabIndex = 26
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Red
        Me.Button3.ForeColor = System.Drawing.Color.Yellow
        Me.Button3.Location = New System.Drawing.Point(567, 242)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(82, 29)
        Me.Button3.TabIndex = 25
        Me.Button3.Text = "Cancel"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'DataGridView1idnumber
        '
        Me.DataGridView1idnumber.AllowUserToAddRows = False
        Me.DataGridView1idnumber.BackgroundColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.DataGridView1idnumber.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1idnumber.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column9, Me.Column10, Me.DataGridViewTextBoxColumn6, Me.Column6, Me.Column7, Me.Column8})
        Me.DataGridView1idnumber.Location = New System.Drawing.Point(5, 15)
        Me.DataGridView1idnumber.Name = "DataGridView1idnumber"
        Me.DataGridView1idnumber.ReadOnly = True
        Me.DataGridView1idnumber.RowHeadersVisible = False
        Me.DataGridView1idnumber.Size = New System.Drawing.Size(644, 225)
        Me.DataGridView1idnumber.TabIndex = 24
        '
        'Column9
        '
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column9.HeaderText = "ID"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Width = 50
        '
        'Column10
        '
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column10.HeaderText = "Name"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Width = 200
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        DataGridViewCellStyle4.Format = "dd/MM/yyyy"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn6.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 20
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'Column6
        '
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column6.HeaderText = "Mobile"
        Me.Column6.MinimumWidth = 20
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Column7
        '
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column7.HeaderText = "Address"
        Me.Column7.MinimumWidth = 40
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column8
        '
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column8.HeaderText = "City"
        Me.Column8.MinimumWidth = 20
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'groupregno
        '
        Me.groupregno.BackColor = System.Drawing.Color.DarkGray
        Me.groupregno.Controls.Add(Me.lblregno)
        Me.groupregno.Controls.Add(Me.Label10)
        Me.groupregno.Controls.Add(Me.Button5)
        Me.groupregno.Controls.Add(Me.DataGridView1regno)
        Me.groupregno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupregno.ForeColor = System.Drawing.Color.Yellow
        Me.groupregno.Location = New System.Drawing.Point(141, 9)
        Me.groupregno.Name = "groupregno"
        Me.groupregno.Size = New System.Drawing.Size(655, 124)
        Me.groupregno.TabIndex = 84
        Me.groupregno.TabStop = False
        Me.groupregno.Text = "Search Regno..."
        '
        'lblregno
        '
        Me.lblregno.AutoSize = True
        Me.lblregno.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Me.lblregno.Location = New System.Drawing.Point(10, 221)
        Me.lblregno.Name = "lblregno"
        Me.lblregno.Size = New System.Drawing.Size(0, 16)
        Me.lblregno.TabIndex = 27
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(6, 253)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(0, 16)
        Me.Label10.TabIndex = 26
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Red
        Me.Button5.ForeColor = System.Drawing.Color.Yellow
        Me.Button5.Location = New System.Drawing.Point(568, 216)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(82, 29)
        Me.Button5.TabIndex = 25
        Me.Button5.Text = "Cancel"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'DataGridView1regno
        '
        Me.DataGridView1regno.AllowUserToAddRows = False
        Me.DataGridView1regno.BackgroundColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.DataGridView1regno.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1regno.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7})
        Me.DataGridView1regno.Location = New System.Drawing.Point(6, 18)
        Me.DataGridView1regno.Name = "DataGridView1regno"
        Me.DataGridView1regno.ReadOnly = True
        Me.DataGridView1regno.RowHeadersVisible = False
        Me.DataGridView1regno.Size = New System.Drawing.Size(644, 199)
        Me.DataGridView1regno.TabIndex = 24
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn1.HeaderText = "Reg"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 70
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn2.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        DataGridViewCellStyle10.Format = "dd/MM/yyyy"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn3.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 20
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn4.HeaderText = "Mobile"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 20
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn5.HeaderText = "Address"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 40
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn7.HeaderText = "City"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 20
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(13, 59)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(102, 13)
        Me.LinkLabel1.TabIndex = 85
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "CONFORM TEST.B"
        '
        'DateTimePicker1reportdate
        '
        Me.DateTimePicker1reportdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1reportdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1reportdate.Location = New System.Drawing.Point(121, 68)
        Me.DateTimePicker1reportdate.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker1reportdate.Name = "DateTimePicker1reportdate"
        Me.DateTimePicker1reportdate.Size = New System.Drawing.Size(103, 22)
        Me.DateTimePicker1reportdate.TabIndex = 3
        '
        'txtname1
        '
        Me.txtname1.BackColor = System.Drawing.Color.White
        Me.txtname1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtname1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtname1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.txtname1.Location = New System.Drawing.Point(10, 708)
        Me.txtname1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtname1.Name = "txtname1"
        Me.txtname1.Size = New System.Drawing.Size(189, 24)
        Me.txtname1.TabIndex = 79
        Me.txtname1.Text = " "
        '
        'txtadd1
        '
        Me.txtadd1.BackColor = System.Drawing.Color.White
        Me.txtadd1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtadd1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtadd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtadd1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.txtadd1.Location = New System.Drawing.Point(217, 710)
        Me.txtadd1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtadd1.Name = "txtadd1"
        Me.txtadd1.Size = New System.Drawing.Size(189, 22)
        Me.txtadd1.TabIndex = 80
        Me.txtadd1.Text = " "
        '
        'txtadd2
        '
        Me.txtadd2.BackColor = System.Drawing.Color.White
        Me.txtadd2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtadd2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtadd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtadd2.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.txtadd2.Location = New System.Drawing.Point(414, 710)
        Me.txtadd2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtadd2.Name = "txtadd2"
        Me.txtadd2.Size = New System.Drawing.Size(189, 22)
        Me.txtadd2.TabIndex = 81
        Me.txtadd2.Text = " "
        '
        'testdonereport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1362, 741)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.grouppatient)
        Me.Controls.Add(Me.groupregno)
        Me.Controls.Add(Me.DateTimePicker1time)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtadd2)
        Me.Controls.Add(Me.txtadd1)
        Me.Controls.Add(Me.txtname1)
        Me.Controls.Add(Me.cmbpersonname)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TXTREGNO)
        Me.Controls.Add(Me.cmbidnumber)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtremarks1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.groupparyinfo1)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.cmbdoctorname)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DateTimePicker1reportdate)
        Me.Name = "testdonereport"
        Me.Text = "Test Done Report"
        Me.groupparyinfo1.ResumeLayout(False)
        Me.groupparyinfo1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.MaskedTextimetime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.grouppatient.ResumeLayout(False)
        Me.grouppatient.PerformLayout()
        CType(Me.DataGridView1idnumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupregno.ResumeLayout(False)
        Me.groupregno.PerformLayout()
        CType(Me.DataGridView1regno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtremarks1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents groupparyinfo1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtroomno As System.Windows.Forms.TextBox
    Friend WithEvents txtmail As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtpaidfee As System.Windows.Forms.TextBox
    Friend WithEvents txtmob1 As System.Windows.Forms.TextBox
    Friend WithEvents txtstate As System.Windows.Forms.TextBox
    Friend WithEvents txtcity As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cmbgender As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents txtweight As System.Windows.Forms.TextBox
    Friend WithEvents txtheight As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtnameofrelation As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents cmbregno As System.Windows.Forms.ComboBox
    Friend WithEvents cmbdoctorname As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MaskedTextimetime As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbnameof As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BTNDELETE As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents BTNEDIT As System.Windows.Forms.Button
    Friend WithEvents btndone As System.Windows.Forms.Button
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmbtestname As System.Windows.Forms.ComboBox
    Friend WithEvents txtnetcost As System.Windows.Forms.TextBox
    Friend WithEvents cmbtax As System.Windows.Forms.ComboBox
    Friend WithEvents txttestcharge As System.Windows.Forms.TextBox
    Friend WithEvents txtcode As System.Windows.Forms.TextBox
    Friend WithEvents cmbgroup As System.Windows.Forms.ComboBox
    Friend WithEvents txttestid As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbidnumber As System.Windows.Forms.ComboBox
    Friend WithEvents TXTREGNO As System.Windows.Forms.TextBox
    Friend WithEvents cmbpersonname As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1time As System.Windows.Forms.DateTimePicker
    Friend WithEvents grouppatient As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblsearch As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1idnumber As System.Windows.Forms.DataGridView
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents groupregno As System.Windows.Forms.GroupBox
    Friend WithEvents lblregno As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1regno As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents DateTimePicker1reportdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtname1 As System.Windows.Forms.TextBox
    Friend WithEvents txtadd1 As System.Windows.Forms.TextBox
    Friend WithEvents txtadd2 As System.Windows.Forms.TextBox
End Class
