Partial Class patientstatus
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtsampleamt = New System.Windows.Forms.TextBox()
        Me.txtsamplepayment = New System.Windows.Forms.TextBox()
        Me.txtmedicineamt = New System.Windows.Forms.TextBox()
        Me.txtmedicinepayment = New System.Windows.Forms.TextBox()
        Me.txtopdamt = New System.Windows.Forms.TextBox()
        Me.txtopdpayment = New System.Windows.Forms.TextBox()
        Me.txttotalreceiveamt = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.txttestsearch = New System.Windows.Forms.TextBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.DataGridView1username = New System.Windows.Forms.DataGridView()
        Me.txtpaidamt = New System.Windows.Forms.TextBox()
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.txtdue = New System.Windows.Forms.TextBox()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.txtdisamt = New System.Windows.Forms.TextBox()
        Me.txtdisper = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.cmbregno = New System.Windows.Forms.ComboBox()
        Me.DataGridView1ipd = New System.Windows.Forms.DataGridView()
        Me.txtadmitdate = New System.Windows.Forms.DateTimePicker()
        Me.txtipdno = New System.Windows.Forms.TextBox()
        Me.txtbed = New System.Windows.Forms.TextBox()
        Me.txtroomname = New System.Windows.Forms.TextBox()
        Me.txtregdate = New System.Windows.Forms.TextBox()
        Me.txtpayment = New System.Windows.Forms.TextBox()
        Me.txtparentname = New System.Windows.Forms.TextBox()
        Me.txtperson = New System.Windows.Forms.TextBox()
        Me.txtdoctorconsult = New System.Windows.Forms.TextBox()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtdues = New System.Windows.Forms.TextBox()
        Me.txtipdpay = New System.Windows.Forms.TextBox()
        Me.txtamounttotal = New System.Windows.Forms.TextBox()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DataGridView1m = New System.Windows.Forms.DataGridView()
        Me.DataGridView1e = New System.Windows.Forms.DataGridView()
        Me.lblagegender = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.txtsearchservice = New System.Windows.Forms.TextBox()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.txtgender = New System.Windows.Forms.TextBox()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.DateTimePicker5 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker6 = New System.Windows.Forms.DateTimePicker()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.txtadvancepayreceipt = New System.Windows.Forms.TextBox()
        Me.txtdischargepay = New System.Windows.Forms.TextBox()
        Me.txttotalserviceamt = New System.Windows.Forms.TextBox()
        Me.txtdischargedisamt = New System.Windows.Forms.TextBox()
        Me.txtrefundamt = New System.Windows.Forms.TextBox()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1username, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1ipd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1m, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1e, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtsampleamt
        '
        Me.txtsampleamt.Location = New System.Drawing.Point(10, 8)
        Me.txtsampleamt.Name = "txtsampleamt"
        Me.txtsampleamt.Size = New System.Drawing.Size(160, 20)
        Me.txtsampleamt.TabIndex = 0
        '
        'txtsamplepayment
        '
        Me.txtsamplepayment.Location = New System.Drawing.Point(180, 8)
        Me.txtsamplepayment.Name = "txtsamplepayment"
        Me.txtsamplepayment.Size = New System.Drawing.Size(160, 20)
        Me.txtsamplepayment.TabIndex = 1
        '
        'txtmedicineamt
        '
        Me.txtmedicineamt.Location = New System.Drawing.Point(350, 8)
        Me.txtmedicineamt.Name = "txtmedicineamt"
        Me.txtmedicineamt.Size = New System.Drawing.Size(160, 20)
        Me.txtmedicineamt.TabIndex = 2
        '
        'txtmedicinepayment
        '
        Me.txtmedicinepayment.Location = New System.Drawing.Point(520, 8)
        Me.txtmedicinepayment.Name = "txtmedicinepayment"
        Me.txtmedicinepayment.Size = New System.Drawing.Size(160, 20)
        Me.txtmedicinepayment.TabIndex = 3
        '
        'txtopdamt
        '
        Me.txtopdamt.Location = New System.Drawing.Point(690, 8)
        Me.txtopdamt.Name = "txtopdamt"
        Me.txtopdamt.Size = New System.Drawing.Size(160, 20)
        Me.txtopdamt.TabIndex = 4
        '
        'txtopdpayment
        '
        Me.txtopdpayment.Location = New System.Drawing.Point(860, 8)
        Me.txtopdpayment.Name = "txtopdpayment"
        Me.txtopdpayment.Size = New System.Drawing.Size(160, 20)
        Me.txtopdpayment.TabIndex = 5
        '
        'txttotalreceiveamt
        '
        Me.txttotalreceiveamt.Location = New System.Drawing.Point(10, 38)
        Me.txttotalreceiveamt.Name = "txttotalreceiveamt"
        Me.txttotalreceiveamt.Size = New System.Drawing.Size(160, 20)
        Me.txttotalreceiveamt.TabIndex = 6
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(180, 38)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(160, 20)
        Me.Label25.TabIndex = 7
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
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(520, 38)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 9
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(690, 38)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 10
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(860, 38)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 25)
        Me.Button8.TabIndex = 11
        Me.Button8.Text = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(10, 68)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(160, 25)
        Me.Button9.TabIndex = 12
        Me.Button9.Text = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(180, 68)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(160, 25)
        Me.Button10.TabIndex = 13
        Me.Button10.Text = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(350, 68)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(160, 25)
        Me.Button11.TabIndex = 14
        Me.Button11.Text = "Button11"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'txttestsearch
        '
        Me.txttestsearch.Location = New System.Drawing.Point(520, 68)
        Me.txttestsearch.Name = "txttestsearch"
        Me.txttestsearch.Size = New System.Drawing.Size(160, 20)
        Me.txttestsearch.TabIndex = 15
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(690, 68)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker2.TabIndex = 16
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(860, 68)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1.TabIndex = 17
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(10, 378)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox7.TabIndex = 18
        Me.GroupBox7.Text = "GroupBox7"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(10, 98)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 19
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(180, 98)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregno.TabIndex = 20
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(492, 154)
        Me.TabPage7.TabIndex = 21
        Me.TabPage7.Text = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(350, 378)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 120)
        Me.PictureBox1.TabIndex = 22
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 98)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(520, 98)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 24
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'DataGridView1username
        '
        Me.DataGridView1username.AllowUserToAddRows = False
        Me.DataGridView1username.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1username.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn1, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.Column27, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.Column28})
        Me.DataGridView1username.Location = New System.Drawing.Point(520, 378)
        Me.DataGridView1username.Name = "DataGridView1username"
        Me.DataGridView1username.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1username.TabIndex = 25
        '
        'txtpaidamt
        '
        Me.txtpaidamt.Location = New System.Drawing.Point(690, 98)
        Me.txtpaidamt.Name = "txtpaidamt"
        Me.txtpaidamt.Size = New System.Drawing.Size(160, 20)
        Me.txtpaidamt.TabIndex = 26
        '
        'txtamount
        '
        Me.txtamount.Location = New System.Drawing.Point(860, 98)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.Size = New System.Drawing.Size(160, 20)
        Me.txtamount.TabIndex = 27
        '
        'txtdue
        '
        Me.txtdue.Location = New System.Drawing.Point(10, 128)
        Me.txtdue.Name = "txtdue"
        Me.txtdue.Size = New System.Drawing.Size(160, 20)
        Me.txtdue.TabIndex = 28
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(180, 128)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(160, 20)
        Me.txtnetamt.TabIndex = 29
        '
        'txtdisamt
        '
        Me.txtdisamt.Location = New System.Drawing.Point(350, 128)
        Me.txtdisamt.Name = "txtdisamt"
        Me.txtdisamt.Size = New System.Drawing.Size(160, 20)
        Me.txtdisamt.TabIndex = 30
        '
        'txtdisper
        '
        Me.txtdisper.Location = New System.Drawing.Point(520, 128)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.Size = New System.Drawing.Size(160, 20)
        Me.txtdisper.TabIndex = 31
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(690, 128)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 32
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'cmbregno
        '
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(860, 128)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbregno.TabIndex = 33
        '
        'DataGridView1ipd
        '
        Me.DataGridView1ipd.AllowUserToAddRows = False
        Me.DataGridView1ipd.ColumnCount = 10
        Me.DataGridView1ipd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ipd.Location = New System.Drawing.Point(10, 568)
        Me.DataGridView1ipd.Name = "DataGridView1ipd"
        Me.DataGridView1ipd.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1ipd.TabIndex = 34
        '
        'txtadmitdate
        '
        Me.txtadmitdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtadmitdate.Location = New System.Drawing.Point(10, 158)
        Me.txtadmitdate.Name = "txtadmitdate"
        Me.txtadmitdate.Size = New System.Drawing.Size(160, 20)
        Me.txtadmitdate.TabIndex = 35
        '
        'txtipdno
        '
        Me.txtipdno.Location = New System.Drawing.Point(180, 158)
        Me.txtipdno.Name = "txtipdno"
        Me.txtipdno.Size = New System.Drawing.Size(160, 20)
        Me.txtipdno.TabIndex = 36
        '
        'txtbed
        '
        Me.txtbed.Location = New System.Drawing.Point(350, 158)
        Me.txtbed.Name = "txtbed"
        Me.txtbed.Size = New System.Drawing.Size(160, 20)
        Me.txtbed.TabIndex = 37
        '
        'txtroomname
        '
        Me.txtroomname.Location = New System.Drawing.Point(520, 158)
        Me.txtroomname.Name = "txtroomname"
        Me.txtroomname.Size = New System.Drawing.Size(160, 20)
        Me.txtroomname.TabIndex = 38
        '
        'txtregdate
        '
        Me.txtregdate.Location = New System.Drawing.Point(690, 158)
        Me.txtregdate.Name = "txtregdate"
        Me.txtregdate.Size = New System.Drawing.Size(160, 20)
        Me.txtregdate.TabIndex = 39
        '
        'txtpayment
        '
        Me.txtpayment.Location = New System.Drawing.Point(860, 158)
        Me.txtpayment.Name = "txtpayment"
        Me.txtpayment.Size = New System.Drawing.Size(160, 20)
        Me.txtpayment.TabIndex = 40
        '
        'txtparentname
        '
        Me.txtparentname.Location = New System.Drawing.Point(10, 188)
        Me.txtparentname.Name = "txtparentname"
        Me.txtparentname.Size = New System.Drawing.Size(160, 20)
        Me.txtparentname.TabIndex = 41
        '
        'txtperson
        '
        Me.txtperson.Location = New System.Drawing.Point(180, 188)
        Me.txtperson.Name = "txtperson"
        Me.txtperson.Size = New System.Drawing.Size(160, 20)
        Me.txtperson.TabIndex = 42
        '
        'txtdoctorconsult
        '
        Me.txtdoctorconsult.Location = New System.Drawing.Point(350, 188)
        Me.txtdoctorconsult.Name = "txtdoctorconsult"
        Me.txtdoctorconsult.Size = New System.Drawing.Size(160, 20)
        Me.txtdoctorconsult.TabIndex = 43
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(520, 188)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 44
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(690, 188)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress.TabIndex = 45
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(860, 188)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(160, 20)
        Me.Label27.TabIndex = 46
        Me.Label27.Text = "Label27"
        '
        'txtdues
        '
        Me.txtdues.Location = New System.Drawing.Point(10, 218)
        Me.txtdues.Name = "txtdues"
        Me.txtdues.Size = New System.Drawing.Size(160, 20)
        Me.txtdues.TabIndex = 47
        '
        'txtipdpay
        '
        Me.txtipdpay.Location = New System.Drawing.Point(180, 218)
        Me.txtipdpay.Name = "txtipdpay"
        Me.txtipdpay.Size = New System.Drawing.Size(160, 20)
        Me.txtipdpay.TabIndex = 48
        '
        'txtamounttotal
        '
        Me.txtamounttotal.Location = New System.Drawing.Point(350, 218)
        Me.txtamounttotal.Name = "txtamounttotal"
        Me.txtamounttotal.Size = New System.Drawing.Size(160, 20)
        Me.txtamounttotal.TabIndex = 49
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.ColumnCount = 7
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Location = New System.Drawing.Point(520, 568)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView4.TabIndex = 50
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.Column15, Me.Column16, Me.Column18, Me.Column17, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn7})
        Me.DataGridView1.Location = New System.Drawing.Point(10, 758)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 51
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(520, 218)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(160, 20)
        Me.Label13.TabIndex = 52
        Me.Label13.Text = "Label13"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(690, 218)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(160, 20)
        Me.Label15.TabIndex = 53
        Me.Label15.Text = "Label15"
        '
        'DataGridView1m
        '
        Me.DataGridView1m.AllowUserToAddRows = False
        Me.DataGridView1m.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1m.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.DataGridView1m.Location = New System.Drawing.Point(520, 758)
        Me.DataGridView1m.Name = "DataGridView1m"
        Me.DataGridView1m.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1m.TabIndex = 54
        '
        'DataGridView1e
        '
        Me.DataGridView1e.AllowUserToAddRows = False
        Me.DataGridView1e.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1e.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        Me.DataGridView1e.Location = New System.Drawing.Point(10, 948)
        Me.DataGridView1e.Name = "DataGridView1e"
        Me.DataGridView1e.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1e.TabIndex = 55
        '
        'lblagegender
        '
        Me.lblagegender.Location = New System.Drawing.Point(860, 218)
        Me.lblagegender.Name = "lblagegender"
        Me.lblagegender.Size = New System.Drawing.Size(160, 20)
        Me.lblagegender.TabIndex = 56
        Me.lblagegender.Text = "Agegender"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(10, 248)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(160, 20)
        Me.Label26.TabIndex = 57
        Me.Label26.Text = "Label26"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(180, 248)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(160, 20)
        Me.Label32.TabIndex = 58
        Me.Label32.Text = "Label32"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(350, 248)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(160, 25)
        Me.Button12.TabIndex = 59
        Me.Button12.Text = "Button12"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(520, 248)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 60
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(520, 948)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox1.TabIndex = 61
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(690, 248)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(160, 25)
        Me.Button13.TabIndex = 62
        Me.Button13.Text = "Button13"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(860, 248)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(160, 25)
        Me.Button14.TabIndex = 63
        Me.Button14.Text = "Button14"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'txtsearchservice
        '
        Me.txtsearchservice.Location = New System.Drawing.Point(10, 278)
        Me.txtsearchservice.Name = "txtsearchservice"
        Me.txtsearchservice.Size = New System.Drawing.Size(160, 20)
        Me.txtsearchservice.TabIndex = 64
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3.Location = New System.Drawing.Point(180, 278)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker3.TabIndex = 65
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker4.Location = New System.Drawing.Point(350, 278)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker4.TabIndex = 66
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(520, 278)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(160, 25)
        Me.Button15.TabIndex = 67
        Me.Button15.Text = "Button15"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'txtgender
        '
        Me.txtgender.Location = New System.Drawing.Point(690, 278)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(160, 20)
        Me.txtgender.TabIndex = 68
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(860, 278)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 69
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(10, 308)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(160, 25)
        Me.Button16.TabIndex = 70
        Me.Button16.Text = "Button16"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'DateTimePicker5
        '
        Me.DateTimePicker5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker5.Location = New System.Drawing.Point(180, 308)
        Me.DateTimePicker5.Name = "DateTimePicker5"
        Me.DateTimePicker5.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker5.TabIndex = 71
        '
        'DateTimePicker6
        '
        Me.DateTimePicker6.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker6.Location = New System.Drawing.Point(350, 308)
        Me.DateTimePicker6.Name = "DateTimePicker6"
        Me.DateTimePicker6.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker6.TabIndex = 72
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column7, Me.Column2, Me.Column3, Me.Column4, Me.Column10, Me.Column5, Me.Column6, Me.Column8, Me.Column9, Me.Column29, Me.Column31, Me.Column30})
        Me.DataGridView3.Location = New System.Drawing.Point(10, 1138)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView3.TabIndex = 73
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(520, 308)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(160, 25)
        Me.Button17.TabIndex = 74
        Me.Button17.Text = "Button17"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'txtadvancepayreceipt
        '
        Me.txtadvancepayreceipt.Location = New System.Drawing.Point(690, 308)
        Me.txtadvancepayreceipt.Name = "txtadvancepayreceipt"
        Me.txtadvancepayreceipt.Size = New System.Drawing.Size(160, 20)
        Me.txtadvancepayreceipt.TabIndex = 75
        '
        'txtdischargepay
        '
        Me.txtdischargepay.Location = New System.Drawing.Point(860, 308)
        Me.txtdischargepay.Name = "txtdischargepay"
        Me.txtdischargepay.Size = New System.Drawing.Size(160, 20)
        Me.txtdischargepay.TabIndex = 76
        '
        'txttotalserviceamt
        '
        Me.txttotalserviceamt.Location = New System.Drawing.Point(10, 338)
        Me.txttotalserviceamt.Name = "txttotalserviceamt"
        Me.txttotalserviceamt.Size = New System.Drawing.Size(160, 20)
        Me.txttotalserviceamt.TabIndex = 77
        '
        'txtdischargedisamt
        '
        Me.txtdischargedisamt.Location = New System.Drawing.Point(180, 338)
        Me.txtdischargedisamt.Name = "txtdischargedisamt"
        Me.txtdischargedisamt.Size = New System.Drawing.Size(160, 20)
        Me.txtdischargedisamt.TabIndex = 78
        '
        'txtrefundamt
        '
        Me.txtrefundamt.Location = New System.Drawing.Point(350, 338)
        Me.txtrefundamt.Name = "txtrefundamt"
        Me.txtrefundamt.Size = New System.Drawing.Size(160, 20)
        Me.txtrefundamt.TabIndex = 79
        '
        'DataGridViewButtonColumn1
        '
        Me.DataGridViewButtonColumn1.HeaderText = "DataGridViewButtonColumn1"
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'Column27
        '
        Me.Column27.HeaderText = "Column27"
        Me.Column27.Name = "Column27"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'Column28
        '
        Me.Column28.HeaderText = "Column28"
        Me.Column28.Name = "Column28"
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
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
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
        'Column18
        '
        Me.Column18.HeaderText = "Column18"
        Me.Column18.Name = "Column18"
        '
        'Column17
        '
        Me.Column17.HeaderText = "Column17"
        Me.Column17.Name = "Column17"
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
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        '
        'Column7
        '
        Me.Column7.HeaderText = "Column7"
        Me.Column7.Name = "Column7"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "Column4"
        Me.Column4.Name = "Column4"
        '
        'Column10
        '
        Me.Column10.HeaderText = "Column10"
        Me.Column10.Name = "Column10"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Column5"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = "Column6"
        Me.Column6.Name = "Column6"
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
        'Column29
        '
        Me.Column29.HeaderText = "Column29"
        Me.Column29.Name = "Column29"
        '
        'Column31
        '
        Me.Column31.HeaderText = "Column31"
        Me.Column31.Name = "Column31"
        '
        'Column30
        '
        Me.Column30.HeaderText = "Column30"
        Me.Column30.Name = "Column30"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(520, 338)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 80
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(520, 1138)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(500, 180)
        Me.TabControl1.TabIndex = 81
        '
        'patientstatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 700)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtrefundamt)
        Me.Controls.Add(Me.txtdischargedisamt)
        Me.Controls.Add(Me.txttotalserviceamt)
        Me.Controls.Add(Me.txtdischargepay)
        Me.Controls.Add(Me.txtadvancepayreceipt)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.DateTimePicker6)
        Me.Controls.Add(Me.DateTimePicker5)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.txtgender)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.DateTimePicker4)
        Me.Controls.Add(Me.DateTimePicker3)
        Me.Controls.Add(Me.txtsearchservice)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.lblagegender)
        Me.Controls.Add(Me.DataGridView1e)
        Me.Controls.Add(Me.DataGridView1m)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.DataGridView4)
        Me.Controls.Add(Me.txtamounttotal)
        Me.Controls.Add(Me.txtipdpay)
        Me.Controls.Add(Me.txtdues)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.txtdoctorconsult)
        Me.Controls.Add(Me.txtperson)
        Me.Controls.Add(Me.txtparentname)
        Me.Controls.Add(Me.txtpayment)
        Me.Controls.Add(Me.txtregdate)
        Me.Controls.Add(Me.txtroomname)
        Me.Controls.Add(Me.txtbed)
        Me.Controls.Add(Me.txtipdno)
        Me.Controls.Add(Me.txtadmitdate)
        Me.Controls.Add(Me.DataGridView1ipd)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.txtdisamt)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.txtdue)
        Me.Controls.Add(Me.txtamount)
        Me.Controls.Add(Me.txtpaidamt)
        Me.Controls.Add(Me.DataGridView1username)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtmanualregno)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.txttestsearch)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.txttotalreceiveamt)
        Me.Controls.Add(Me.txtopdpayment)
        Me.Controls.Add(Me.txtopdamt)
        Me.Controls.Add(Me.txtmedicinepayment)
        Me.Controls.Add(Me.txtmedicineamt)
        Me.Controls.Add(Me.txtsamplepayment)
        Me.Controls.Add(Me.txtsampleamt)
        Me.Name = "patientstatus"
        Me.Text = "patientstatus"
        Me.GroupBox7.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1username, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1ipd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1m, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1e, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
