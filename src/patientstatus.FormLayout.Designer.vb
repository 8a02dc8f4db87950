Partial Class patientstatus
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtsampleamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtsampleamt = New System.Windows.Forms.Label()
        Me.txtsamplepayment = New System.Windows.Forms.TextBox()
        Me.lbl21txtsamplepayment = New System.Windows.Forms.Label()
        Me.txtmedicineamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtmedicineamt = New System.Windows.Forms.Label()
        Me.txtmedicinepayment = New System.Windows.Forms.TextBox()
        Me.lbl21txtmedicinepayment = New System.Windows.Forms.Label()
        Me.txtopdamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtopdamt = New System.Windows.Forms.Label()
        Me.txtopdpayment = New System.Windows.Forms.TextBox()
        Me.lbl21txtopdpayment = New System.Windows.Forms.Label()
        Me.txttotalreceiveamt = New System.Windows.Forms.TextBox()
        Me.lbl21txttotalreceiveamt = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.TextBox()
        Me.lbl21Label25 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.txttestsearch = New System.Windows.Forms.TextBox()
        Me.lbl21txttestsearch = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker2 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmanualregno = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.DataGridView1username = New System.Windows.Forms.DataGridView()
        Me.txtpaidamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtpaidamt = New System.Windows.Forms.Label()
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.lbl21txtamount = New System.Windows.Forms.Label()
        Me.txtdue = New System.Windows.Forms.TextBox()
        Me.lbl21txtdue = New System.Windows.Forms.Label()
        Me.txtnetamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtnetamt = New System.Windows.Forms.Label()
        Me.txtdisamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtdisamt = New System.Windows.Forms.Label()
        Me.txtdisper = New System.Windows.Forms.TextBox()
        Me.lbl21txtdisper = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.cmbregno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbregno = New System.Windows.Forms.Label()
        Me.DataGridView1ipd = New System.Windows.Forms.DataGridView()
        Me.txtadmitdate = New System.Windows.Forms.DateTimePicker()
        Me.lbl21txtadmitdate = New System.Windows.Forms.Label()
        Me.txtipdno = New System.Windows.Forms.TextBox()
        Me.lbl21txtipdno = New System.Windows.Forms.Label()
        Me.txtbed = New System.Windows.Forms.TextBox()
        Me.lbl21txtbed = New System.Windows.Forms.Label()
        Me.txtroomname = New System.Windows.Forms.TextBox()
        Me.lbl21txtroomname = New System.Windows.Forms.Label()
        Me.txtregdate = New System.Windows.Forms.TextBox()
        Me.lbl21txtregdate = New System.Windows.Forms.Label()
        Me.txtpayment = New System.Windows.Forms.TextBox()
        Me.lbl21txtpayment = New System.Windows.Forms.Label()
        Me.txtparentname = New System.Windows.Forms.TextBox()
        Me.lbl21txtparentname = New System.Windows.Forms.Label()
        Me.txtperson = New System.Windows.Forms.TextBox()
        Me.lbl21txtperson = New System.Windows.Forms.Label()
        Me.txtdoctorconsult = New System.Windows.Forms.TextBox()
        Me.lbl21txtdoctorconsult = New System.Windows.Forms.Label()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregno = New System.Windows.Forms.Label()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtdues = New System.Windows.Forms.TextBox()
        Me.lbl21txtdues = New System.Windows.Forms.Label()
        Me.txtipdpay = New System.Windows.Forms.TextBox()
        Me.lbl21txtipdpay = New System.Windows.Forms.Label()
        Me.txtamounttotal = New System.Windows.Forms.TextBox()
        Me.lbl21txtamounttotal = New System.Windows.Forms.Label()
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
        Me.lbl21txtsearchservice = New System.Windows.Forms.Label()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker3 = New System.Windows.Forms.Label()
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker4 = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.txtgender = New System.Windows.Forms.TextBox()
        Me.lbl21txtgender = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.lbl21txtage = New System.Windows.Forms.Label()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.DateTimePicker5 = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker5 = New System.Windows.Forms.Label()
        Me.DateTimePicker6 = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker6 = New System.Windows.Forms.Label()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.txtadvancepayreceipt = New System.Windows.Forms.TextBox()
        Me.lbl21txtadvancepayreceipt = New System.Windows.Forms.Label()
        Me.txtdischargepay = New System.Windows.Forms.TextBox()
        Me.lbl21txtdischargepay = New System.Windows.Forms.Label()
        Me.txttotalserviceamt = New System.Windows.Forms.TextBox()
        Me.lbl21txttotalserviceamt = New System.Windows.Forms.Label()
        Me.txtdischargedisamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtdischargedisamt = New System.Windows.Forms.Label()
        Me.txtrefundamt = New System.Windows.Forms.TextBox()
        Me.lbl21txtrefundamt = New System.Windows.Forms.Label()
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
        'lbl21txtsampleamt
        '
        Me.lbl21txtsampleamt.AutoSize = True
        Me.lbl21txtsampleamt.Location = New System.Drawing.Point(10, 9)
        Me.lbl21txtsampleamt.Name = "lbl21txtsampleamt"
        Me.lbl21txtsampleamt.Text = "Sample Amount"
        '
        'txtsampleamt
        '
        Me.txtsampleamt.Location = New System.Drawing.Point(10, 23)
        Me.txtsampleamt.Name = "txtsampleamt"
        Me.txtsampleamt.Size = New System.Drawing.Size(160, 20)
        Me.txtsampleamt.TabIndex = 0
        '
        'lbl21txtsamplepayment
        '
        Me.lbl21txtsamplepayment.AutoSize = True
        Me.lbl21txtsamplepayment.Location = New System.Drawing.Point(180, 9)
        Me.lbl21txtsamplepayment.Name = "lbl21txtsamplepayment"
        Me.lbl21txtsamplepayment.Text = "Sample Payment"
        '
        'txtsamplepayment
        '
        Me.txtsamplepayment.Location = New System.Drawing.Point(180, 23)
        Me.txtsamplepayment.Name = "txtsamplepayment"
        Me.txtsamplepayment.Size = New System.Drawing.Size(160, 20)
        Me.txtsamplepayment.TabIndex = 1
        '
        'lbl21txtmedicineamt
        '
        Me.lbl21txtmedicineamt.AutoSize = True
        Me.lbl21txtmedicineamt.Location = New System.Drawing.Point(350, 9)
        Me.lbl21txtmedicineamt.Name = "lbl21txtmedicineamt"
        Me.lbl21txtmedicineamt.Text = "Medicine Amount"
        '
        'txtmedicineamt
        '
        Me.txtmedicineamt.Location = New System.Drawing.Point(350, 23)
        Me.txtmedicineamt.Name = "txtmedicineamt"
        Me.txtmedicineamt.Size = New System.Drawing.Size(160, 20)
        Me.txtmedicineamt.TabIndex = 2
        '
        'lbl21txtmedicinepayment
        '
        Me.lbl21txtmedicinepayment.AutoSize = True
        Me.lbl21txtmedicinepayment.Location = New System.Drawing.Point(520, 9)
        Me.lbl21txtmedicinepayment.Name = "lbl21txtmedicinepayment"
        Me.lbl21txtmedicinepayment.Text = "Medicine Payment"
        '
        'txtmedicinepayment
        '
        Me.txtmedicinepayment.Location = New System.Drawing.Point(520, 23)
        Me.txtmedicinepayment.Name = "txtmedicinepayment"
        Me.txtmedicinepayment.Size = New System.Drawing.Size(160, 20)
        Me.txtmedicinepayment.TabIndex = 3
        '
        'lbl21txtopdamt
        '
        Me.lbl21txtopdamt.AutoSize = True
        Me.lbl21txtopdamt.Location = New System.Drawing.Point(690, 9)
        Me.lbl21txtopdamt.Name = "lbl21txtopdamt"
        Me.lbl21txtopdamt.Text = "Opd Amount"
        '
        'txtopdamt
        '
        Me.txtopdamt.Location = New System.Drawing.Point(690, 23)
        Me.txtopdamt.Name = "txtopdamt"
        Me.txtopdamt.Size = New System.Drawing.Size(160, 20)
        Me.txtopdamt.TabIndex = 4
        '
        'lbl21txtopdpayment
        '
        Me.lbl21txtopdpayment.AutoSize = True
        Me.lbl21txtopdpayment.Location = New System.Drawing.Point(860, 9)
        Me.lbl21txtopdpayment.Name = "lbl21txtopdpayment"
        Me.lbl21txtopdpayment.Text = "Opd Payment"
        '
        'txtopdpayment
        '
        Me.txtopdpayment.Location = New System.Drawing.Point(860, 23)
        Me.txtopdpayment.Name = "txtopdpayment"
        Me.txtopdpayment.Size = New System.Drawing.Size(160, 20)
        Me.txtopdpayment.TabIndex = 5
        '
        'lbl21txttotalreceiveamt
        '
        Me.lbl21txttotalreceiveamt.AutoSize = True
        Me.lbl21txttotalreceiveamt.Location = New System.Drawing.Point(10, 54)
        Me.lbl21txttotalreceiveamt.Name = "lbl21txttotalreceiveamt"
        Me.lbl21txttotalreceiveamt.Text = "Total Receive Amount"
        '
        'txttotalreceiveamt
        '
        Me.txttotalreceiveamt.Location = New System.Drawing.Point(10, 68)
        Me.txttotalreceiveamt.Name = "txttotalreceiveamt"
        Me.txttotalreceiveamt.Size = New System.Drawing.Size(160, 20)
        Me.txttotalreceiveamt.TabIndex = 6
        '
        'lbl21Label25
        '
        Me.lbl21Label25.AutoSize = True
        Me.lbl21Label25.Location = New System.Drawing.Point(180, 54)
        Me.lbl21Label25.Name = "lbl21Label25"
        Me.lbl21Label25.Text = "Mobile Nos"
        Me.lbl21Label25.Visible = False
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(180, 68)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(160, 20)
        Me.Label25.TabIndex = 7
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
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(520, 68)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 9
        Me.Button6.Text = "Open Money Receipt"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(690, 68)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 10
        Me.Button7.Text = "Open Sale Entry"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(860, 68)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 25)
        Me.Button8.TabIndex = 11
        Me.Button8.Text = "Open Ipd Service"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(10, 113)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(160, 25)
        Me.Button9.TabIndex = 12
        Me.Button9.Text = "Open Sample Entry"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(180, 113)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(160, 25)
        Me.Button10.TabIndex = 13
        Me.Button10.Text = "Open Discharge Bill"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(350, 113)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(160, 25)
        Me.Button11.TabIndex = 14
        Me.Button11.Text = "Show"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'lbl21txttestsearch
        '
        Me.lbl21txttestsearch.AutoSize = True
        Me.lbl21txttestsearch.Location = New System.Drawing.Point(520, 99)
        Me.lbl21txttestsearch.Name = "lbl21txttestsearch"
        Me.lbl21txttestsearch.Text = "Test Name"
        '
        'txttestsearch
        '
        Me.txttestsearch.Location = New System.Drawing.Point(520, 113)
        Me.txttestsearch.Name = "txttestsearch"
        Me.txttestsearch.Size = New System.Drawing.Size(160, 20)
        Me.txttestsearch.TabIndex = 15
        '
        'lbl21DateTimePicker2
        '
        Me.lbl21DateTimePicker2.AutoSize = True
        Me.lbl21DateTimePicker2.Location = New System.Drawing.Point(690, 99)
        Me.lbl21DateTimePicker2.Name = "lbl21DateTimePicker2"
        Me.lbl21DateTimePicker2.Text = "To Date"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(690, 113)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker2.TabIndex = 16
        '
        'lbl21DateTimePicker1
        '
        Me.lbl21DateTimePicker1.AutoSize = True
        Me.lbl21DateTimePicker1.Location = New System.Drawing.Point(860, 99)
        Me.lbl21DateTimePicker1.Name = "lbl21DateTimePicker1"
        Me.lbl21DateTimePicker1.Text = "From Date"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(860, 113)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1.TabIndex = 17
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(10, 543)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox7.TabIndex = 18
        Me.GroupBox7.Text = ""
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(10, 158)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 19
        '
        'lbl21txtmanualregno
        '
        Me.lbl21txtmanualregno.AutoSize = True
        Me.lbl21txtmanualregno.Location = New System.Drawing.Point(180, 144)
        Me.lbl21txtmanualregno.Name = "lbl21txtmanualregno"
        Me.lbl21txtmanualregno.Text = "Manual Reg No"
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(180, 158)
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
        Me.PictureBox1.Location = New System.Drawing.Point(350, 543)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 120)
        Me.PictureBox1.TabIndex = 22
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 158)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "Choose Document"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(520, 158)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 24
        Me.Button3.Text = "Save Document"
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
        Me.DataGridView1username.Location = New System.Drawing.Point(520, 543)
        Me.DataGridView1username.Name = "DataGridView1username"
        Me.DataGridView1username.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1username.TabIndex = 25
        '
        'lbl21txtpaidamt
        '
        Me.lbl21txtpaidamt.AutoSize = True
        Me.lbl21txtpaidamt.Location = New System.Drawing.Point(690, 144)
        Me.lbl21txtpaidamt.Name = "lbl21txtpaidamt"
        Me.lbl21txtpaidamt.Text = "Paid Amount"
        '
        'txtpaidamt
        '
        Me.txtpaidamt.Location = New System.Drawing.Point(690, 158)
        Me.txtpaidamt.Name = "txtpaidamt"
        Me.txtpaidamt.Size = New System.Drawing.Size(160, 20)
        Me.txtpaidamt.TabIndex = 26
        '
        'lbl21txtamount
        '
        Me.lbl21txtamount.AutoSize = True
        Me.lbl21txtamount.Location = New System.Drawing.Point(860, 144)
        Me.lbl21txtamount.Name = "lbl21txtamount"
        Me.lbl21txtamount.Text = "Amount"
        '
        'txtamount
        '
        Me.txtamount.Location = New System.Drawing.Point(860, 158)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.Size = New System.Drawing.Size(160, 20)
        Me.txtamount.TabIndex = 27
        '
        'lbl21txtdue
        '
        Me.lbl21txtdue.AutoSize = True
        Me.lbl21txtdue.Location = New System.Drawing.Point(10, 189)
        Me.lbl21txtdue.Name = "lbl21txtdue"
        Me.lbl21txtdue.Text = "Due"
        '
        'txtdue
        '
        Me.txtdue.Location = New System.Drawing.Point(10, 203)
        Me.txtdue.Name = "txtdue"
        Me.txtdue.Size = New System.Drawing.Size(160, 20)
        Me.txtdue.TabIndex = 28
        '
        'lbl21txtnetamt
        '
        Me.lbl21txtnetamt.AutoSize = True
        Me.lbl21txtnetamt.Location = New System.Drawing.Point(180, 189)
        Me.lbl21txtnetamt.Name = "lbl21txtnetamt"
        Me.lbl21txtnetamt.Text = "Net Amount"
        '
        'txtnetamt
        '
        Me.txtnetamt.Location = New System.Drawing.Point(180, 203)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.Size = New System.Drawing.Size(160, 20)
        Me.txtnetamt.TabIndex = 29
        '
        'lbl21txtdisamt
        '
        Me.lbl21txtdisamt.AutoSize = True
        Me.lbl21txtdisamt.Location = New System.Drawing.Point(350, 189)
        Me.lbl21txtdisamt.Name = "lbl21txtdisamt"
        Me.lbl21txtdisamt.Text = "Discount Amount"
        '
        'txtdisamt
        '
        Me.txtdisamt.Location = New System.Drawing.Point(350, 203)
        Me.txtdisamt.Name = "txtdisamt"
        Me.txtdisamt.Size = New System.Drawing.Size(160, 20)
        Me.txtdisamt.TabIndex = 30
        '
        'lbl21txtdisper
        '
        Me.lbl21txtdisper.AutoSize = True
        Me.lbl21txtdisper.Location = New System.Drawing.Point(520, 189)
        Me.lbl21txtdisper.Name = "lbl21txtdisper"
        Me.lbl21txtdisper.Text = "Discount %"
        '
        'txtdisper
        '
        Me.txtdisper.Location = New System.Drawing.Point(520, 203)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.Size = New System.Drawing.Size(160, 20)
        Me.txtdisper.TabIndex = 31
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(690, 203)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 32
        Me.Button4.Text = "Print"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'lbl21cmbregno
        '
        Me.lbl21cmbregno.AutoSize = True
        Me.lbl21cmbregno.Location = New System.Drawing.Point(860, 189)
        Me.lbl21cmbregno.Name = "lbl21cmbregno"
        Me.lbl21cmbregno.Text = "Reg No"
        '
        'cmbregno
        '
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(860, 203)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbregno.TabIndex = 33
        '
        'DataGridView1ipd
        '
        Me.DataGridView1ipd.AllowUserToAddRows = False
        Me.DataGridView1ipd.ColumnCount = 10
        Me.DataGridView1ipd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1ipd.Location = New System.Drawing.Point(10, 733)
        Me.DataGridView1ipd.Name = "DataGridView1ipd"
        Me.DataGridView1ipd.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1ipd.TabIndex = 34
        '
        'lbl21txtadmitdate
        '
        Me.lbl21txtadmitdate.AutoSize = True
        Me.lbl21txtadmitdate.Location = New System.Drawing.Point(10, 234)
        Me.lbl21txtadmitdate.Name = "lbl21txtadmitdate"
        Me.lbl21txtadmitdate.Text = "Admit Date"
        '
        'txtadmitdate
        '
        Me.txtadmitdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtadmitdate.Location = New System.Drawing.Point(10, 248)
        Me.txtadmitdate.Name = "txtadmitdate"
        Me.txtadmitdate.Size = New System.Drawing.Size(160, 20)
        Me.txtadmitdate.TabIndex = 35
        '
        'lbl21txtipdno
        '
        Me.lbl21txtipdno.AutoSize = True
        Me.lbl21txtipdno.Location = New System.Drawing.Point(180, 234)
        Me.lbl21txtipdno.Name = "lbl21txtipdno"
        Me.lbl21txtipdno.Text = "Ipd No"
        '
        'txtipdno
        '
        Me.txtipdno.Location = New System.Drawing.Point(180, 248)
        Me.txtipdno.Name = "txtipdno"
        Me.txtipdno.Size = New System.Drawing.Size(160, 20)
        Me.txtipdno.TabIndex = 36
        '
        'lbl21txtbed
        '
        Me.lbl21txtbed.AutoSize = True
        Me.lbl21txtbed.Location = New System.Drawing.Point(350, 234)
        Me.lbl21txtbed.Name = "lbl21txtbed"
        Me.lbl21txtbed.Text = "Bed"
        '
        'txtbed
        '
        Me.txtbed.Location = New System.Drawing.Point(350, 248)
        Me.txtbed.Name = "txtbed"
        Me.txtbed.Size = New System.Drawing.Size(160, 20)
        Me.txtbed.TabIndex = 37
        '
        'lbl21txtroomname
        '
        Me.lbl21txtroomname.AutoSize = True
        Me.lbl21txtroomname.Location = New System.Drawing.Point(520, 234)
        Me.lbl21txtroomname.Name = "lbl21txtroomname"
        Me.lbl21txtroomname.Text = "Room Name"
        '
        'txtroomname
        '
        Me.txtroomname.Location = New System.Drawing.Point(520, 248)
        Me.txtroomname.Name = "txtroomname"
        Me.txtroomname.Size = New System.Drawing.Size(160, 20)
        Me.txtroomname.TabIndex = 38
        '
        'lbl21txtregdate
        '
        Me.lbl21txtregdate.AutoSize = True
        Me.lbl21txtregdate.Location = New System.Drawing.Point(690, 234)
        Me.lbl21txtregdate.Name = "lbl21txtregdate"
        Me.lbl21txtregdate.Text = "Reg Date"
        '
        'txtregdate
        '
        Me.txtregdate.Location = New System.Drawing.Point(690, 248)
        Me.txtregdate.Name = "txtregdate"
        Me.txtregdate.Size = New System.Drawing.Size(160, 20)
        Me.txtregdate.TabIndex = 39
        '
        'lbl21txtpayment
        '
        Me.lbl21txtpayment.AutoSize = True
        Me.lbl21txtpayment.Location = New System.Drawing.Point(860, 234)
        Me.lbl21txtpayment.Name = "lbl21txtpayment"
        Me.lbl21txtpayment.Text = "Payment"
        '
        'txtpayment
        '
        Me.txtpayment.Location = New System.Drawing.Point(860, 248)
        Me.txtpayment.Name = "txtpayment"
        Me.txtpayment.Size = New System.Drawing.Size(160, 20)
        Me.txtpayment.TabIndex = 40
        '
        'lbl21txtparentname
        '
        Me.lbl21txtparentname.AutoSize = True
        Me.lbl21txtparentname.Location = New System.Drawing.Point(10, 279)
        Me.lbl21txtparentname.Name = "lbl21txtparentname"
        Me.lbl21txtparentname.Text = "Parent Name"
        '
        'txtparentname
        '
        Me.txtparentname.Location = New System.Drawing.Point(10, 293)
        Me.txtparentname.Name = "txtparentname"
        Me.txtparentname.Size = New System.Drawing.Size(160, 20)
        Me.txtparentname.TabIndex = 41
        '
        'lbl21txtperson
        '
        Me.lbl21txtperson.AutoSize = True
        Me.lbl21txtperson.Location = New System.Drawing.Point(180, 279)
        Me.lbl21txtperson.Name = "lbl21txtperson"
        Me.lbl21txtperson.Text = "Person"
        '
        'txtperson
        '
        Me.txtperson.Location = New System.Drawing.Point(180, 293)
        Me.txtperson.Name = "txtperson"
        Me.txtperson.Size = New System.Drawing.Size(160, 20)
        Me.txtperson.TabIndex = 42
        '
        'lbl21txtdoctorconsult
        '
        Me.lbl21txtdoctorconsult.AutoSize = True
        Me.lbl21txtdoctorconsult.Location = New System.Drawing.Point(350, 279)
        Me.lbl21txtdoctorconsult.Name = "lbl21txtdoctorconsult"
        Me.lbl21txtdoctorconsult.Text = "Doctor Consult"
        '
        'txtdoctorconsult
        '
        Me.txtdoctorconsult.Location = New System.Drawing.Point(350, 293)
        Me.txtdoctorconsult.Name = "txtdoctorconsult"
        Me.txtdoctorconsult.Size = New System.Drawing.Size(160, 20)
        Me.txtdoctorconsult.TabIndex = 43
        '
        'lbl21txtregno
        '
        Me.lbl21txtregno.AutoSize = True
        Me.lbl21txtregno.Location = New System.Drawing.Point(520, 279)
        Me.lbl21txtregno.Name = "lbl21txtregno"
        Me.lbl21txtregno.Text = "Reg No"
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(520, 293)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 44
        '
        'lbl21txtaddress
        '
        Me.lbl21txtaddress.AutoSize = True
        Me.lbl21txtaddress.Location = New System.Drawing.Point(690, 279)
        Me.lbl21txtaddress.Name = "lbl21txtaddress"
        Me.lbl21txtaddress.Text = "Address"
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(690, 293)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress.TabIndex = 45
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(860, 293)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(160, 20)
        Me.Label27.TabIndex = 46
        Me.Label27.Text = "IPD Patient"
        '
        'lbl21txtdues
        '
        Me.lbl21txtdues.AutoSize = True
        Me.lbl21txtdues.Location = New System.Drawing.Point(10, 324)
        Me.lbl21txtdues.Name = "lbl21txtdues"
        Me.lbl21txtdues.Text = "Dues"
        '
        'txtdues
        '
        Me.txtdues.Location = New System.Drawing.Point(10, 338)
        Me.txtdues.Name = "txtdues"
        Me.txtdues.Size = New System.Drawing.Size(160, 20)
        Me.txtdues.TabIndex = 47
        '
        'lbl21txtipdpay
        '
        Me.lbl21txtipdpay.AutoSize = True
        Me.lbl21txtipdpay.Location = New System.Drawing.Point(180, 324)
        Me.lbl21txtipdpay.Name = "lbl21txtipdpay"
        Me.lbl21txtipdpay.Text = "Ipd Pay"
        '
        'txtipdpay
        '
        Me.txtipdpay.Location = New System.Drawing.Point(180, 338)
        Me.txtipdpay.Name = "txtipdpay"
        Me.txtipdpay.Size = New System.Drawing.Size(160, 20)
        Me.txtipdpay.TabIndex = 48
        '
        'lbl21txtamounttotal
        '
        Me.lbl21txtamounttotal.AutoSize = True
        Me.lbl21txtamounttotal.Location = New System.Drawing.Point(350, 324)
        Me.lbl21txtamounttotal.Name = "lbl21txtamounttotal"
        Me.lbl21txtamounttotal.Text = "Amount Total"
        '
        'txtamounttotal
        '
        Me.txtamounttotal.Location = New System.Drawing.Point(350, 338)
        Me.txtamounttotal.Name = "txtamounttotal"
        Me.txtamounttotal.Size = New System.Drawing.Size(160, 20)
        Me.txtamounttotal.TabIndex = 49
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.ColumnCount = 7
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Location = New System.Drawing.Point(520, 733)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView4.TabIndex = 50
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.Column15, Me.Column16, Me.Column18, Me.Column17, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn7})
        Me.DataGridView1.Location = New System.Drawing.Point(10, 923)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 51
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(520, 338)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(160, 20)
        Me.Label13.TabIndex = 52
        Me.Label13.Text = "Label13"
        Me.Label13.Visible = False
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(690, 338)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(160, 20)
        Me.Label15.TabIndex = 53
        Me.Label15.Text = "Label15"
        Me.Label15.Visible = False
        '
        'DataGridView1m
        '
        Me.DataGridView1m.AllowUserToAddRows = False
        Me.DataGridView1m.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1m.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.DataGridView1m.Location = New System.Drawing.Point(520, 923)
        Me.DataGridView1m.Name = "DataGridView1m"
        Me.DataGridView1m.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1m.TabIndex = 54
        '
        'DataGridView1e
        '
        Me.DataGridView1e.AllowUserToAddRows = False
        Me.DataGridView1e.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1e.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        Me.DataGridView1e.Location = New System.Drawing.Point(10, 1113)
        Me.DataGridView1e.Name = "DataGridView1e"
        Me.DataGridView1e.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1e.TabIndex = 55
        '
        'lblagegender
        '
        Me.lblagegender.Location = New System.Drawing.Point(860, 338)
        Me.lblagegender.Name = "lblagegender"
        Me.lblagegender.Size = New System.Drawing.Size(160, 20)
        Me.lblagegender.TabIndex = 56
        Me.lblagegender.Text = "Agegender"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(10, 368)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(160, 20)
        Me.Label26.TabIndex = 57
        Me.Label26.Text = ""
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(180, 368)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(160, 20)
        Me.Label32.TabIndex = 58
        Me.Label32.Text = "Label32"
        Me.Label32.Visible = False
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(350, 368)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(160, 25)
        Me.Button12.TabIndex = 59
        Me.Button12.Text = "Show"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(520, 368)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(160, 20)
        Me.CheckBox1.TabIndex = 60
        Me.CheckBox1.Text = "Remarks"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(520, 1113)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox1.TabIndex = 61
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(690, 368)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(160, 25)
        Me.Button13.TabIndex = 62
        Me.Button13.Text = "Show"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(860, 368)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(160, 25)
        Me.Button14.TabIndex = 63
        Me.Button14.Text = "Show"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'lbl21txtsearchservice
        '
        Me.lbl21txtsearchservice.AutoSize = True
        Me.lbl21txtsearchservice.Location = New System.Drawing.Point(10, 399)
        Me.lbl21txtsearchservice.Name = "lbl21txtsearchservice"
        Me.lbl21txtsearchservice.Text = "Service Name"
        '
        'txtsearchservice
        '
        Me.txtsearchservice.Location = New System.Drawing.Point(10, 413)
        Me.txtsearchservice.Name = "txtsearchservice"
        Me.txtsearchservice.Size = New System.Drawing.Size(160, 20)
        Me.txtsearchservice.TabIndex = 64
        '
        'lbl21DateTimePicker3
        '
        Me.lbl21DateTimePicker3.AutoSize = True
        Me.lbl21DateTimePicker3.Location = New System.Drawing.Point(180, 399)
        Me.lbl21DateTimePicker3.Name = "lbl21DateTimePicker3"
        Me.lbl21DateTimePicker3.Text = "To Date"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3.Location = New System.Drawing.Point(180, 413)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker3.TabIndex = 65
        '
        'lbl21DateTimePicker4
        '
        Me.lbl21DateTimePicker4.AutoSize = True
        Me.lbl21DateTimePicker4.Location = New System.Drawing.Point(350, 399)
        Me.lbl21DateTimePicker4.Name = "lbl21DateTimePicker4"
        Me.lbl21DateTimePicker4.Text = "From Date"
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker4.Location = New System.Drawing.Point(350, 413)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker4.TabIndex = 66
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(520, 413)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(160, 25)
        Me.Button15.TabIndex = 67
        Me.Button15.Text = "Open Ipd Service View"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'lbl21txtgender
        '
        Me.lbl21txtgender.AutoSize = True
        Me.lbl21txtgender.Location = New System.Drawing.Point(690, 399)
        Me.lbl21txtgender.Name = "lbl21txtgender"
        Me.lbl21txtgender.Text = "Gender"
        '
        'txtgender
        '
        Me.txtgender.Location = New System.Drawing.Point(690, 413)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(160, 20)
        Me.txtgender.TabIndex = 68
        '
        'lbl21txtage
        '
        Me.lbl21txtage.AutoSize = True
        Me.lbl21txtage.Location = New System.Drawing.Point(860, 399)
        Me.lbl21txtage.Name = "lbl21txtage"
        Me.lbl21txtage.Text = "Age"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(860, 413)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 69
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(10, 458)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(160, 25)
        Me.Button16.TabIndex = 70
        Me.Button16.Text = "Show Receipts"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'lbl21DateTimePicker5
        '
        Me.lbl21DateTimePicker5.AutoSize = True
        Me.lbl21DateTimePicker5.Location = New System.Drawing.Point(180, 444)
        Me.lbl21DateTimePicker5.Name = "lbl21DateTimePicker5"
        Me.lbl21DateTimePicker5.Text = "To Date"
        '
        'DateTimePicker5
        '
        Me.DateTimePicker5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker5.Location = New System.Drawing.Point(180, 458)
        Me.DateTimePicker5.Name = "DateTimePicker5"
        Me.DateTimePicker5.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker5.TabIndex = 71
        '
        'lbl21DateTimePicker6
        '
        Me.lbl21DateTimePicker6.AutoSize = True
        Me.lbl21DateTimePicker6.Location = New System.Drawing.Point(350, 444)
        Me.lbl21DateTimePicker6.Name = "lbl21DateTimePicker6"
        Me.lbl21DateTimePicker6.Text = "From Date"
        '
        'DateTimePicker6
        '
        Me.DateTimePicker6.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker6.Location = New System.Drawing.Point(350, 458)
        Me.DateTimePicker6.Name = "DateTimePicker6"
        Me.DateTimePicker6.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker6.TabIndex = 72
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column7, Me.Column2, Me.Column3, Me.Column4, Me.Column10, Me.Column5, Me.Column6, Me.Column8, Me.Column9, Me.Column29, Me.Column31, Me.Column30})
        Me.DataGridView3.Location = New System.Drawing.Point(10, 1303)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView3.TabIndex = 73
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(520, 458)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(160, 25)
        Me.Button17.TabIndex = 74
        Me.Button17.Text = "WhatsApp Patient"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'lbl21txtadvancepayreceipt
        '
        Me.lbl21txtadvancepayreceipt.AutoSize = True
        Me.lbl21txtadvancepayreceipt.Location = New System.Drawing.Point(690, 444)
        Me.lbl21txtadvancepayreceipt.Name = "lbl21txtadvancepayreceipt"
        Me.lbl21txtadvancepayreceipt.Text = "Advance Pay Receipt"
        '
        'txtadvancepayreceipt
        '
        Me.txtadvancepayreceipt.Location = New System.Drawing.Point(690, 458)
        Me.txtadvancepayreceipt.Name = "txtadvancepayreceipt"
        Me.txtadvancepayreceipt.Size = New System.Drawing.Size(160, 20)
        Me.txtadvancepayreceipt.TabIndex = 75
        '
        'lbl21txtdischargepay
        '
        Me.lbl21txtdischargepay.AutoSize = True
        Me.lbl21txtdischargepay.Location = New System.Drawing.Point(860, 444)
        Me.lbl21txtdischargepay.Name = "lbl21txtdischargepay"
        Me.lbl21txtdischargepay.Text = "Discharge Pay"
        '
        'txtdischargepay
        '
        Me.txtdischargepay.Location = New System.Drawing.Point(860, 458)
        Me.txtdischargepay.Name = "txtdischargepay"
        Me.txtdischargepay.Size = New System.Drawing.Size(160, 20)
        Me.txtdischargepay.TabIndex = 76
        '
        'lbl21txttotalserviceamt
        '
        Me.lbl21txttotalserviceamt.AutoSize = True
        Me.lbl21txttotalserviceamt.Location = New System.Drawing.Point(10, 489)
        Me.lbl21txttotalserviceamt.Name = "lbl21txttotalserviceamt"
        Me.lbl21txttotalserviceamt.Text = "Total Service Amount"
        '
        'txttotalserviceamt
        '
        Me.txttotalserviceamt.Location = New System.Drawing.Point(10, 503)
        Me.txttotalserviceamt.Name = "txttotalserviceamt"
        Me.txttotalserviceamt.Size = New System.Drawing.Size(160, 20)
        Me.txttotalserviceamt.TabIndex = 77
        '
        'lbl21txtdischargedisamt
        '
        Me.lbl21txtdischargedisamt.AutoSize = True
        Me.lbl21txtdischargedisamt.Location = New System.Drawing.Point(180, 489)
        Me.lbl21txtdischargedisamt.Name = "lbl21txtdischargedisamt"
        Me.lbl21txtdischargedisamt.Text = "Discharge Discount Amount"
        '
        'txtdischargedisamt
        '
        Me.txtdischargedisamt.Location = New System.Drawing.Point(180, 503)
        Me.txtdischargedisamt.Name = "txtdischargedisamt"
        Me.txtdischargedisamt.Size = New System.Drawing.Size(160, 20)
        Me.txtdischargedisamt.TabIndex = 78
        '
        'lbl21txtrefundamt
        '
        Me.lbl21txtrefundamt.AutoSize = True
        Me.lbl21txtrefundamt.Location = New System.Drawing.Point(350, 489)
        Me.lbl21txtrefundamt.Name = "lbl21txtrefundamt"
        Me.lbl21txtrefundamt.Text = "Refund Amount"
        '
        'txtrefundamt
        '
        Me.txtrefundamt.Location = New System.Drawing.Point(350, 503)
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
        Me.DataGridViewTextBoxColumn4.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Doctor"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'Column15
        '
        Me.Column15.HeaderText = "Remarks"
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
        Me.DataGridViewTextBoxColumn8.HeaderText = "Service"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Remarks"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Reg No"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "Doctor"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Service"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "Remarks"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "Reg No"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "Doctor"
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
        Me.Button2.Location = New System.Drawing.Point(520, 503)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 80
        Me.Button2.Text = "Open Ipd Service"
        Me.Button2.Visible = False
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(520, 1303)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(500, 180)
        Me.TabControl1.TabIndex = 81
        Me.TabControl1.Visible = False
        '
        'patientstatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 865)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtrefundamt)
        Me.Controls.Add(Me.lbl21txtrefundamt)
        Me.Controls.Add(Me.txtdischargedisamt)
        Me.Controls.Add(Me.lbl21txtdischargedisamt)
        Me.Controls.Add(Me.txttotalserviceamt)
        Me.Controls.Add(Me.lbl21txttotalserviceamt)
        Me.Controls.Add(Me.txtdischargepay)
        Me.Controls.Add(Me.lbl21txtdischargepay)
        Me.Controls.Add(Me.txtadvancepayreceipt)
        Me.Controls.Add(Me.lbl21txtadvancepayreceipt)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.DateTimePicker6)
        Me.Controls.Add(Me.lbl21DateTimePicker6)
        Me.Controls.Add(Me.DateTimePicker5)
        Me.Controls.Add(Me.lbl21DateTimePicker5)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.lbl21txtage)
        Me.Controls.Add(Me.txtgender)
        Me.Controls.Add(Me.lbl21txtgender)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.DateTimePicker4)
        Me.Controls.Add(Me.lbl21DateTimePicker4)
        Me.Controls.Add(Me.DateTimePicker3)
        Me.Controls.Add(Me.lbl21DateTimePicker3)
        Me.Controls.Add(Me.txtsearchservice)
        Me.Controls.Add(Me.lbl21txtsearchservice)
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
        Me.Controls.Add(Me.lbl21txtamounttotal)
        Me.Controls.Add(Me.txtipdpay)
        Me.Controls.Add(Me.lbl21txtipdpay)
        Me.Controls.Add(Me.txtdues)
        Me.Controls.Add(Me.lbl21txtdues)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.lbl21txtaddress)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.lbl21txtregno)
        Me.Controls.Add(Me.txtdoctorconsult)
        Me.Controls.Add(Me.lbl21txtdoctorconsult)
        Me.Controls.Add(Me.txtperson)
        Me.Controls.Add(Me.lbl21txtperson)
        Me.Controls.Add(Me.txtparentname)
        Me.Controls.Add(Me.lbl21txtparentname)
        Me.Controls.Add(Me.txtpayment)
        Me.Controls.Add(Me.lbl21txtpayment)
        Me.Controls.Add(Me.txtregdate)
        Me.Controls.Add(Me.lbl21txtregdate)
        Me.Controls.Add(Me.txtroomname)
        Me.Controls.Add(Me.lbl21txtroomname)
        Me.Controls.Add(Me.txtbed)
        Me.Controls.Add(Me.lbl21txtbed)
        Me.Controls.Add(Me.txtipdno)
        Me.Controls.Add(Me.lbl21txtipdno)
        Me.Controls.Add(Me.txtadmitdate)
        Me.Controls.Add(Me.lbl21txtadmitdate)
        Me.Controls.Add(Me.DataGridView1ipd)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.lbl21cmbregno)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.lbl21txtdisper)
        Me.Controls.Add(Me.txtdisamt)
        Me.Controls.Add(Me.lbl21txtdisamt)
        Me.Controls.Add(Me.txtnetamt)
        Me.Controls.Add(Me.lbl21txtnetamt)
        Me.Controls.Add(Me.txtdue)
        Me.Controls.Add(Me.lbl21txtdue)
        Me.Controls.Add(Me.txtamount)
        Me.Controls.Add(Me.lbl21txtamount)
        Me.Controls.Add(Me.txtpaidamt)
        Me.Controls.Add(Me.lbl21txtpaidamt)
        Me.Controls.Add(Me.DataGridView1username)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtmanualregno)
        Me.Controls.Add(Me.lbl21txtmanualregno)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.lbl21DateTimePicker1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.lbl21DateTimePicker2)
        Me.Controls.Add(Me.txttestsearch)
        Me.Controls.Add(Me.lbl21txttestsearch)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.lbl21Label25)
        Me.Controls.Add(Me.txttotalreceiveamt)
        Me.Controls.Add(Me.lbl21txttotalreceiveamt)
        Me.Controls.Add(Me.txtopdpayment)
        Me.Controls.Add(Me.lbl21txtopdpayment)
        Me.Controls.Add(Me.txtopdamt)
        Me.Controls.Add(Me.lbl21txtopdamt)
        Me.Controls.Add(Me.txtmedicinepayment)
        Me.Controls.Add(Me.lbl21txtmedicinepayment)
        Me.Controls.Add(Me.txtmedicineamt)
        Me.Controls.Add(Me.lbl21txtmedicineamt)
        Me.Controls.Add(Me.txtsamplepayment)
        Me.Controls.Add(Me.lbl21txtsamplepayment)
        Me.Controls.Add(Me.txtsampleamt)
        Me.Controls.Add(Me.lbl21txtsampleamt)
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
    Friend WithEvents lbl21txtsampleamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtsamplepayment As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmedicineamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmedicinepayment As System.Windows.Forms.Label
    Friend WithEvents lbl21txtopdamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtopdpayment As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotalreceiveamt As System.Windows.Forms.Label
    Friend WithEvents lbl21Label25 As System.Windows.Forms.Label
    Friend WithEvents lbl21txttestsearch As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker2 As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmanualregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpaidamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamount As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdue As System.Windows.Forms.Label
    Friend WithEvents lbl21txtnetamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdisamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdisper As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtadmitdate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtipdno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbed As System.Windows.Forms.Label
    Friend WithEvents lbl21txtroomname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregdate As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpayment As System.Windows.Forms.Label
    Friend WithEvents lbl21txtparentname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtperson As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdoctorconsult As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdues As System.Windows.Forms.Label
    Friend WithEvents lbl21txtipdpay As System.Windows.Forms.Label
    Friend WithEvents lbl21txtamounttotal As System.Windows.Forms.Label
    Friend WithEvents lbl21txtsearchservice As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker3 As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker4 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtgender As System.Windows.Forms.Label
    Friend WithEvents lbl21txtage As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker5 As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker6 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtadvancepayreceipt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdischargepay As System.Windows.Forms.Label
    Friend WithEvents lbl21txttotalserviceamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdischargedisamt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtrefundamt As System.Windows.Forms.Label
End Class
