Partial Class opticalbill : Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txttime = New System.Windows.Forms.TextBox()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.Cmbbgroup = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtmobileno = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.DateTimePicker2delivery = New System.Windows.Forms.DateTimePicker()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DateTimePicker1order = New System.Windows.Forms.DateTimePicker()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtpatientname = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txttokentno = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtrecnobillno = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateTimePicker3entry = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtcyladd = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtaxisadd = New System.Windows.Forms.TextBox()
        Me.txtsphadd = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtaxisleft = New System.Windows.Forms.TextBox()
        Me.txtcylleft = New System.Windows.Forms.TextBox()
        Me.txtsphleft = New System.Windows.Forms.TextBox()
        Me.txtaxisright = New System.Windows.Forms.TextBox()
        Me.txtcylright = New System.Windows.Forms.TextBox()
        Me.txtsphright = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cmbonlinetype = New System.Windows.Forms.ComboBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txtonlineadv = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtcashadv = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lblregmaxno = New System.Windows.Forms.Label()
        Me.lblusernametime = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txttotalamt = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtbalance = New System.Windows.Forms.TextBox()
        Me.txtlens = New System.Windows.Forms.TextBox()
        Me.txtadv = New System.Windows.Forms.TextBox()
        Me.txtframe = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btndel = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DataGridView2accountname = New System.Windows.Forms.DataGridView()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DataGridView1sale = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtproductname = New System.Windows.Forms.TextBox()
        Me.txtbatchno = New System.Windows.Forms.TextBox()
        Me.txtmrp = New System.Windows.Forms.TextBox()
        Me.txtsalerate = New System.Windows.Forms.TextBox()
        Me.txtqty = New System.Windows.Forms.TextBox()
        Me.txtdisper = New System.Windows.Forms.TextBox()
        Me.txtdisamt = New System.Windows.Forms.TextBox()
        Me.txttaxper = New System.Windows.Forms.TextBox()
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtamountfooter = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtdisfooter = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txttaxamtfooter = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtaddless = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtroundedoff = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtnetamtfooter = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtinvno = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtseries = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtentryno = New System.Windows.Forms.TextBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtitemstock = New System.Windows.Forms.TextBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DataGridView2accountname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1sale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        'GroupBox1
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.LinkLabel1)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.txttime)
        Me.GroupBox1.Controls.Add(Me.cmbgender)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.cmbrefby)
        Me.GroupBox1.Controls.Add(Me.Cmbbgroup)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.txtmobileno)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2delivery)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1order)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtaddress)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtpatientname)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtregno)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txttokentno)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtrecnobillno)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker3entry)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(907, 188)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "---"
        'LinkLabel1
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(817, 11)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(83, 20)
        Me.LinkLabel1.TabIndex = 70
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Video Link"
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Blue
        Me.Label49.Location = New System.Drawing.Point(532, 14)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(45, 19)
        Me.Label49.TabIndex = 69
        Me.Label49.Text = "Time :"
        'txttime
        Me.txttime.BackColor = System.Drawing.Color.White
        Me.txttime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttime.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttime.Location = New System.Drawing.Point(580, 15)
        Me.txttime.Margin = New System.Windows.Forms.Padding(4)
        Me.txttime.Name = "txttime"
        Me.txttime.ReadOnly = True
        Me.txttime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txttime.Size = New System.Drawing.Size(112, 17)
        Me.txttime.TabIndex = 20
        Me.txttime.TabStop = False
        Me.txttime.Text = "0.0.0"
        'cmbgender
        Me.cmbgender.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbgender.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Items.AddRange(New Object() {"MALE", "FEMALE"})
        Me.cmbgender.Location = New System.Drawing.Point(611, 94)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbgender.Size = New System.Drawing.Size(75, 24)
        Me.cmbgender.TabIndex = 67
        Me.cmbgender.Text = "MALE"
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(530, 96)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(78, 19)
        Me.Label39.TabIndex = 68
        Me.Label39.Text = "GENDER :"
        'cmbrefby
        Me.cmbrefby.AutoCompleteCustomSource.AddRange(New String() {"No Any"})
        Me.cmbrefby.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrefby.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbrefby.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbrefby.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrefby.FormattingEnabled = True
        Me.cmbrefby.Items.AddRange(New Object() {"SELF"})
        Me.cmbrefby.Location = New System.Drawing.Point(366, 68)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbrefby.Size = New System.Drawing.Size(161, 24)
        Me.cmbrefby.TabIndex = 65
        Me.cmbrefby.Text = "SELF"
        'Cmbbgroup
        Me.Cmbbgroup.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.Cmbbgroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Cmbbgroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmbbgroup.FormattingEnabled = True
        Me.Cmbbgroup.Items.AddRange(New Object() {"NEW", "OLD"})
        Me.Cmbbgroup.Location = New System.Drawing.Point(202, 68)
        Me.Cmbbgroup.Name = "Cmbbgroup"
        Me.Cmbbgroup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmbbgroup.Size = New System.Drawing.Size(98, 24)
        Me.Cmbbgroup.TabIndex = 44
        Me.Cmbbgroup.Text = "NEW"
        'Label38
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(304, 70)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(62, 19)
        Me.Label38.TabIndex = 66
        Me.Label38.Text = "REF BY"
        'txtmobileno
        Me.txtmobileno.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtmobileno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtmobileno.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmobileno.Location = New System.Drawing.Point(421, 120)
        Me.txtmobileno.Margin = New System.Windows.Forms.Padding(4)
        Me.txtmobileno.Name = "txtmobileno"
        Me.txtmobileno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtmobileno.Size = New System.Drawing.Size(106, 22)
        Me.txtmobileno.TabIndex = 5
        Me.txtmobileno.TabStop = False
        Me.txtmobileno.Text = "0"
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Blue
        Me.Label32.Location = New System.Drawing.Point(358, 122)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(67, 19)
        Me.Label32.TabIndex = 43
        Me.Label32.Text = "Mob No."
        'DateTimePicker2delivery
        Me.DateTimePicker2delivery.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2delivery.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2delivery.Location = New System.Drawing.Point(405, 148)
        Me.DateTimePicker2delivery.Margin = New System.Windows.Forms.Padding(6)
        Me.DateTimePicker2delivery.Name = "DateTimePicker2delivery"
        Me.DateTimePicker2delivery.Size = New System.Drawing.Size(122, 24)
        Me.DateTimePicker2delivery.TabIndex = 7
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(299, 150)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(103, 19)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "Delivery Date : "
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Location = New System.Drawing.Point(97, 148)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(12, 19)
        Me.Label13.TabIndex = 37
        Me.Label13.Text = ":"
        'DateTimePicker1order
        Me.DateTimePicker1order.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1order.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1order.Location = New System.Drawing.Point(114, 147)
        Me.DateTimePicker1order.Margin = New System.Windows.Forms.Padding(6)
        Me.DateTimePicker1order.Name = "DateTimePicker1order"
        Me.DateTimePicker1order.Size = New System.Drawing.Size(122, 24)
        Me.DateTimePicker1order.TabIndex = 6
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(5, 149)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(95, 19)
        Me.Label12.TabIndex = 36
        Me.Label12.Text = "Date of Order"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(97, 121)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(12, 19)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = ":"
        'txtaddress
        Me.txtaddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtaddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtaddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddress.Location = New System.Drawing.Point(115, 120)
        Me.txtaddress.Margin = New System.Windows.Forms.Padding(4)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtaddress.Size = New System.Drawing.Size(240, 22)
        Me.txtaddress.TabIndex = 4
        Me.txtaddress.TabStop = False
        Me.txtaddress.Text = "0"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(6, 121)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 19)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "Address"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(97, 95)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(12, 19)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = ":"
        'txtpatientname
        Me.txtpatientname.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtpatientname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpatientname.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpatientname.Location = New System.Drawing.Point(114, 93)
        Me.txtpatientname.Margin = New System.Windows.Forms.Padding(4)
        Me.txtpatientname.Name = "txtpatientname"
        Me.txtpatientname.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtpatientname.Size = New System.Drawing.Size(413, 24)
        Me.txtpatientname.TabIndex = 3
        Me.txtpatientname.TabStop = False
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(7, 95)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(101, 19)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Account Name"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(97, 70)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(12, 19)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = ":"
        'txtregno
        Me.txtregno.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtregno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtregno.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtregno.Location = New System.Drawing.Point(114, 68)
        Me.txtregno.Margin = New System.Windows.Forms.Padding(4)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtregno.Size = New System.Drawing.Size(87, 24)
        Me.txtregno.TabIndex = 2
        Me.txtregno.TabStop = False
        Me.txtregno.Text = "0"
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(7, 70)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 19)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "Reg No"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(97, 43)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(12, 19)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = ":"
        'txttokentno
        Me.txttokentno.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txttokentno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttokentno.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttokentno.Location = New System.Drawing.Point(115, 42)
        Me.txttokentno.Margin = New System.Windows.Forms.Padding(4)
        Me.txttokentno.Name = "txttokentno"
        Me.txttokentno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txttokentno.Size = New System.Drawing.Size(87, 22)
        Me.txttokentno.TabIndex = 1
        Me.txttokentno.TabStop = False
        Me.txttokentno.Text = "1"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(6, 43)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 19)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Token No"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(97, 16)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(12, 19)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = ":"
        'txtrecnobillno
        Me.txtrecnobillno.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtrecnobillno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtrecnobillno.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrecnobillno.Location = New System.Drawing.Point(115, 15)
        Me.txtrecnobillno.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrecnobillno.Name = "txtrecnobillno"
        Me.txtrecnobillno.ReadOnly = True
        Me.txtrecnobillno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtrecnobillno.Size = New System.Drawing.Size(87, 22)
        Me.txtrecnobillno.TabIndex = 0
        Me.txtrecnobillno.TabStop = False
        Me.txtrecnobillno.Text = "0"
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(6, 16)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 19)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Rec No/Bill"
        'DateTimePicker3entry
        Me.DateTimePicker3entry.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker3entry.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3entry.Location = New System.Drawing.Point(401, 12)
        Me.DateTimePicker3entry.Margin = New System.Windows.Forms.Padding(6)
        Me.DateTimePicker3entry.Name = "DateTimePicker3entry"
        Me.DateTimePicker3entry.Size = New System.Drawing.Size(127, 24)
        Me.DateTimePicker3entry.TabIndex = 6
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(343, 15)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 19)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "DATE :"
        'GroupBox2
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.txtcyladd)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.txtaxisadd)
        Me.GroupBox2.Controls.Add(Me.txtsphadd)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.txtaxisleft)
        Me.GroupBox2.Controls.Add(Me.txtcylleft)
        Me.GroupBox2.Controls.Add(Me.txtsphleft)
        Me.GroupBox2.Controls.Add(Me.txtaxisright)
        Me.GroupBox2.Controls.Add(Me.txtcylright)
        Me.GroupBox2.Controls.Add(Me.txtsphright)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 197)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(907, 119)
        Me.GroupBox2.TabIndex = 43
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "---"
        'txtcyladd
        Me.txtcyladd.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtcyladd.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txtcyladd.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtcyladd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcyladd.FormattingEnabled = True
        Me.txtcyladd.Location = New System.Drawing.Point(390, 86)
        Me.txtcyladd.Name = "txtcyladd"
        Me.txtcyladd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtcyladd.Size = New System.Drawing.Size(206, 24)
        Me.txtcyladd.TabIndex = 70
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Maroon
        Me.Label25.Location = New System.Drawing.Point(144, 87)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(14, 21)
        Me.Label25.TabIndex = 59
        Me.Label25.Text = ":"
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Maroon
        Me.Label24.Location = New System.Drawing.Point(145, 59)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(14, 21)
        Me.Label24.TabIndex = 58
        Me.Label24.Text = ":"
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Maroon
        Me.Label23.Location = New System.Drawing.Point(145, 33)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(14, 21)
        Me.Label23.TabIndex = 57
        Me.Label23.Text = ":"
        'txtaxisadd
        Me.txtaxisadd.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtaxisadd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaxisadd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaxisadd.Location = New System.Drawing.Point(610, 86)
        Me.txtaxisadd.Margin = New System.Windows.Forms.Padding(4)
        Me.txtaxisadd.Name = "txtaxisadd"
        Me.txtaxisadd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtaxisadd.Size = New System.Drawing.Size(213, 24)
        Me.txtaxisadd.TabIndex = 8
        Me.txtaxisadd.TabStop = False
        Me.txtaxisadd.Text = "0"
        'txtsphadd
        Me.txtsphadd.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtsphadd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtsphadd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsphadd.Location = New System.Drawing.Point(163, 86)
        Me.txtsphadd.Margin = New System.Windows.Forms.Padding(4)
        Me.txtsphadd.Name = "txtsphadd"
        Me.txtsphadd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtsphadd.Size = New System.Drawing.Size(214, 24)
        Me.txtsphadd.TabIndex = 2
        Me.txtsphadd.TabStop = False
        Me.txtsphadd.Text = "0"
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Maroon
        Me.Label22.Location = New System.Drawing.Point(8, 89)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(49, 21)
        Me.Label22.TabIndex = 53
        Me.Label22.Text = "ADD"
        'txtaxisleft
        Me.txtaxisleft.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtaxisleft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaxisleft.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaxisleft.Location = New System.Drawing.Point(610, 58)
        Me.txtaxisleft.Margin = New System.Windows.Forms.Padding(4)
        Me.txtaxisleft.Name = "txtaxisleft"
        Me.txtaxisleft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtaxisleft.Size = New System.Drawing.Size(213, 24)
        Me.txtaxisleft.TabIndex = 7
        Me.txtaxisleft.TabStop = False
        Me.txtaxisleft.Text = "0"
        'txtcylleft
        Me.txtcylleft.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtcylleft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcylleft.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcylleft.Location = New System.Drawing.Point(390, 58)
        Me.txtcylleft.Margin = New System.Windows.Forms.Padding(4)
        Me.txtcylleft.Name = "txtcylleft"
        Me.txtcylleft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtcylleft.Size = New System.Drawing.Size(206, 24)
        Me.txtcylleft.TabIndex = 4
        Me.txtcylleft.TabStop = False
        Me.txtcylleft.Text = "0"
        'txtsphleft
        Me.txtsphleft.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtsphleft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtsphleft.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsphleft.Location = New System.Drawing.Point(163, 58)
        Me.txtsphleft.Margin = New System.Windows.Forms.Padding(4)
        Me.txtsphleft.Name = "txtsphleft"
        Me.txtsphleft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtsphleft.Size = New System.Drawing.Size(214, 24)
        Me.txtsphleft.TabIndex = 1
        Me.txtsphleft.TabStop = False
        Me.txtsphleft.Text = "0"
        'txtaxisright
        Me.txtaxisright.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtaxisright.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaxisright.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaxisright.Location = New System.Drawing.Point(610, 31)
        Me.txtaxisright.Margin = New System.Windows.Forms.Padding(4)
        Me.txtaxisright.Name = "txtaxisright"
        Me.txtaxisright.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtaxisright.Size = New System.Drawing.Size(213, 24)
        Me.txtaxisright.TabIndex = 6
        Me.txtaxisright.TabStop = False
        Me.txtaxisright.Text = "0"
        'txtcylright
        Me.txtcylright.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtcylright.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcylright.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcylright.Location = New System.Drawing.Point(390, 31)
        Me.txtcylright.Margin = New System.Windows.Forms.Padding(4)
        Me.txtcylright.Name = "txtcylright"
        Me.txtcylright.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtcylright.Size = New System.Drawing.Size(206, 24)
        Me.txtcylright.TabIndex = 3
        Me.txtcylright.TabStop = False
        Me.txtcylright.Text = "0"
        'txtsphright
        Me.txtsphright.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtsphright.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtsphright.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsphright.Location = New System.Drawing.Point(163, 31)
        Me.txtsphright.Margin = New System.Windows.Forms.Padding(4)
        Me.txtsphright.Name = "txtsphright"
        Me.txtsphright.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtsphright.Size = New System.Drawing.Size(214, 24)
        Me.txtsphright.TabIndex = 0
        Me.txtsphright.TabStop = False
        Me.txtsphright.Text = "0"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Maroon
        Me.Label21.Location = New System.Drawing.Point(612, 7)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 21)
        Me.Label21.TabIndex = 47
        Me.Label21.Text = "AXIS"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Maroon
        Me.Label20.Location = New System.Drawing.Point(393, 8)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(47, 21)
        Me.Label20.TabIndex = 46
        Me.Label20.Text = "CYL"
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(166, 7)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 21)
        Me.Label19.TabIndex = 45
        Me.Label19.Text = "SPH"
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(8, 60)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(95, 21)
        Me.Label18.TabIndex = 44
        Me.Label18.Text = "LEFT EYE"
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(7, 32)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(108, 21)
        Me.Label17.TabIndex = 43
        Me.Label17.Text = "RIGHT EYE"
        'GroupBox3
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.GroupBox6)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.lblregmaxno)
        Me.GroupBox3.Controls.Add(Me.lblusernametime)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.txttotalamt)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.txtbalance)
        Me.GroupBox3.Controls.Add(Me.txtlens)
        Me.GroupBox3.Controls.Add(Me.txtadv)
        Me.GroupBox3.Controls.Add(Me.txtframe)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Location = New System.Drawing.Point(4, 320)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(907, 100)
        Me.GroupBox3.TabIndex = 60
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "---"
        'GroupBox6
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.cmbonlinetype)
        Me.GroupBox6.Controls.Add(Me.Label52)
        Me.GroupBox6.Controls.Add(Me.txtonlineadv)
        Me.GroupBox6.Controls.Add(Me.Label51)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.txtcashadv)
        Me.GroupBox6.Location = New System.Drawing.Point(609, 13)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(200, 84)
        Me.GroupBox6.TabIndex = 65
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "--"
        'cmbonlinetype
        Me.cmbonlinetype.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbonlinetype.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbonlinetype.FormattingEnabled = True
        Me.cmbonlinetype.Items.AddRange(New Object() {"Bank", "A/c", "Phonepe", "Googlepe", "Bharatpe", "Upi", "Cheque", "DD/Draft"})
        Me.cmbonlinetype.Location = New System.Drawing.Point(112, 55)
        Me.cmbonlinetype.Name = "cmbonlinetype"
        Me.cmbonlinetype.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbonlinetype.Size = New System.Drawing.Size(83, 24)
        Me.cmbonlinetype.TabIndex = 70
        Me.cmbonlinetype.Text = "Select"
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Maroon
        Me.Label52.Location = New System.Drawing.Point(5, 57)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(110, 21)
        Me.Label52.TabIndex = 70
        Me.Label52.Text = "Online Type :"
        'txtonlineadv
        Me.txtonlineadv.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtonlineadv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtonlineadv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtonlineadv.Location = New System.Drawing.Point(112, 30)
        Me.txtonlineadv.Margin = New System.Windows.Forms.Padding(4)
        Me.txtonlineadv.Name = "txtonlineadv"
        Me.txtonlineadv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtonlineadv.Size = New System.Drawing.Size(83, 22)
        Me.txtonlineadv.TabIndex = 69
        Me.txtonlineadv.TabStop = False
        Me.txtonlineadv.Text = "0"
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Maroon
        Me.Label51.Location = New System.Drawing.Point(4, 33)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(103, 21)
        Me.Label51.TabIndex = 68
        Me.Label51.Text = "Online Adv :"
        'Label50
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Maroon
        Me.Label50.Location = New System.Drawing.Point(3, 7)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(103, 21)
        Me.Label50.TabIndex = 67
        Me.Label50.Text = "Cash Adv   :"
        'txtcashadv
        Me.txtcashadv.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtcashadv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcashadv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcashadv.Location = New System.Drawing.Point(112, 7)
        Me.txtcashadv.Margin = New System.Windows.Forms.Padding(4)
        Me.txtcashadv.Name = "txtcashadv"
        Me.txtcashadv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtcashadv.Size = New System.Drawing.Size(83, 22)
        Me.txtcashadv.TabIndex = 66
        Me.txtcashadv.TabStop = False
        Me.txtcashadv.Text = "0"
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Maroon
        Me.Label31.Location = New System.Drawing.Point(399, 45)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(87, 21)
        Me.Label31.TabIndex = 61
        Me.Label31.Text = "Balance   :"
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Maroon
        Me.Label30.Location = New System.Drawing.Point(399, 18)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(88, 21)
        Me.Label30.TabIndex = 60
        Me.Label30.Text = "Total Adv."
        'lblregmaxno
        Me.lblregmaxno.AutoSize = True
        Me.lblregmaxno.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblregmaxno.ForeColor = System.Drawing.Color.Blue
        Me.lblregmaxno.Location = New System.Drawing.Point(868, 72)
        Me.lblregmaxno.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblregmaxno.Name = "lblregmaxno"
        Me.lblregmaxno.Size = New System.Drawing.Size(13, 15)
        Me.lblregmaxno.TabIndex = 64
        Me.lblregmaxno.Text = "0"
        'lblusernametime
        Me.lblusernametime.AutoSize = True
        Me.lblusernametime.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblusernametime.ForeColor = System.Drawing.Color.Blue
        Me.lblusernametime.Location = New System.Drawing.Point(530, 82)
        Me.lblusernametime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblusernametime.Name = "lblusernametime"
        Me.lblusernametime.Size = New System.Drawing.Size(15, 15)
        Me.lblusernametime.TabIndex = 44
        Me.lblusernametime.Text = "--"
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Maroon
        Me.Label26.Location = New System.Drawing.Point(144, 71)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(14, 21)
        Me.Label26.TabIndex = 59
        Me.Label26.Text = ":"
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Maroon
        Me.Label27.Location = New System.Drawing.Point(145, 43)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(14, 21)
        Me.Label27.TabIndex = 58
        Me.Label27.Text = ":"
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Maroon
        Me.Label28.Location = New System.Drawing.Point(145, 17)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(14, 21)
        Me.Label28.TabIndex = 57
        Me.Label28.Text = ":"
        'txttotalamt
        Me.txttotalamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txttotalamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttotalamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotalamt.Location = New System.Drawing.Point(163, 72)
        Me.txttotalamt.Margin = New System.Windows.Forms.Padding(4)
        Me.txttotalamt.Name = "txttotalamt"
        Me.txttotalamt.ReadOnly = True
        Me.txttotalamt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txttotalamt.Size = New System.Drawing.Size(214, 19)
        Me.txttotalamt.TabIndex = 54
        Me.txttotalamt.TabStop = False
        Me.txttotalamt.Text = "0"
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Maroon
        Me.Label29.Location = New System.Drawing.Point(8, 73)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(48, 21)
        Me.Label29.TabIndex = 53
        Me.Label29.Text = "Total"
        'txtbalance
        Me.txtbalance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtbalance.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtbalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbalance.Location = New System.Drawing.Point(493, 45)
        Me.txtbalance.Margin = New System.Windows.Forms.Padding(4)
        Me.txtbalance.Name = "txtbalance"
        Me.txtbalance.ReadOnly = True
        Me.txtbalance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtbalance.Size = New System.Drawing.Size(104, 22)
        Me.txtbalance.TabIndex = 51
        Me.txtbalance.TabStop = False
        Me.txtbalance.Text = "0"
        'txtlens
        Me.txtlens.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtlens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtlens.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtlens.Location = New System.Drawing.Point(163, 42)
        Me.txtlens.Margin = New System.Windows.Forms.Padding(4)
        Me.txtlens.Name = "txtlens"
        Me.txtlens.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtlens.Size = New System.Drawing.Size(214, 24)
        Me.txtlens.TabIndex = 1
        Me.txtlens.TabStop = False
        Me.txtlens.Text = "0"
        'txtadv
        Me.txtadv.BackColor = System.Drawing.Color.White
        Me.txtadv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtadv.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtadv.Location = New System.Drawing.Point(492, 17)
        Me.txtadv.Margin = New System.Windows.Forms.Padding(4)
        Me.txtadv.Name = "txtadv"
        Me.txtadv.ReadOnly = True
        Me.txtadv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtadv.Size = New System.Drawing.Size(104, 24)
        Me.txtadv.TabIndex = 2
        Me.txtadv.TabStop = False
        Me.txtadv.Text = "0"
        'txtframe
        Me.txtframe.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtframe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtframe.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtframe.Location = New System.Drawing.Point(163, 15)
        Me.txtframe.Margin = New System.Windows.Forms.Padding(4)
        Me.txtframe.Name = "txtframe"
        Me.txtframe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtframe.Size = New System.Drawing.Size(214, 24)
        Me.txtframe.TabIndex = 0
        Me.txtframe.TabStop = False
        Me.txtframe.Text = "0"
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Maroon
        Me.Label33.Location = New System.Drawing.Point(8, 44)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(85, 21)
        Me.Label33.TabIndex = 44
        Me.Label33.Text = "Lens Rate"
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Maroon
        Me.Label34.Location = New System.Drawing.Point(7, 16)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(96, 21)
        Me.Label34.TabIndex = 43
        Me.Label34.Text = "Freme Rate"
        'Button1
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(382, 637)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(117, 30)
        Me.Button1.TabIndex = 61
        Me.Button1.Text = "&Item wise Bill"
        Me.Button1.UseVisualStyleBackColor = True
        'btndel
        Me.btndel.Location = New System.Drawing.Point(497, 637)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(69, 30)
        Me.btndel.TabIndex = 3
        Me.btndel.Text = "&Delete ...."
        Me.btndel.UseVisualStyleBackColor = True
        'Button3
        Me.Button3.Location = New System.Drawing.Point(565, 637)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(66, 30)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "&Back ...."
        Me.Button3.UseVisualStyleBackColor = True
        'Button2
        Me.Button2.Location = New System.Drawing.Point(630, 637)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(74, 30)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "&Update"
        Me.Button2.UseVisualStyleBackColor = True
        'Button4
        Me.Button4.Location = New System.Drawing.Point(703, 637)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(66, 30)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "&Save ...."
        Me.Button4.UseVisualStyleBackColor = True
        'CheckBox1
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Maroon
        Me.CheckBox1.Location = New System.Drawing.Point(916, 5)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(192, 24)
        Me.CheckBox1.TabIndex = 62
        Me.CheckBox1.Text = "Order Checking . . . ."
        Me.CheckBox1.UseVisualStyleBackColor = True
        'GroupBox4
        Me.GroupBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox4.Controls.Add(Me.DateTimePicker3)
        Me.GroupBox4.Controls.Add(Me.DataGridView2accountname)
        Me.GroupBox4.Controls.Add(Me.TextBox4)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.TextBox3)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.TextBox2)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.Button5)
        Me.GroupBox4.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox4.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.TextBox1)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Location = New System.Drawing.Point(916, 27)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(425, 387)
        Me.GroupBox4.TabIndex = 63
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "--"
        'DataGridView2accountname
        Me.DataGridView2accountname.AllowUserToAddRows = False
        Me.DataGridView2accountname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2accountname.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column12, Me.Column18, Me.Column19, Me.Column20})
        Me.DataGridView2accountname.Location = New System.Drawing.Point(4, 119)
        Me.DataGridView2accountname.Name = "DataGridView2accountname"
        Me.DataGridView2accountname.ReadOnly = True
        Me.DataGridView2accountname.RowHeadersVisible = False
        Me.DataGridView2accountname.Size = New System.Drawing.Size(415, 263)
        Me.DataGridView2accountname.TabIndex = 217
        'Column12
        Me.Column12.HeaderText = "ACCOUNT NAME"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.Width = 300
        'Column18
        Me.Column18.HeaderText = "ADDRESS"
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        'Column19
        Me.Column19.HeaderText = "CITY"
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        'Column20
        Me.Column20.HeaderText = "MOB NO"
        Me.Column20.Name = "Column20"
        Me.Column20.ReadOnly = True
        'TextBox4
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(107, 90)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox4.Size = New System.Drawing.Size(314, 24)
        Me.TextBox4.TabIndex = 69
        Me.TextBox4.TabStop = False
        'Label37
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Blue
        Me.Label37.Location = New System.Drawing.Point(2, 92)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(102, 19)
        Me.Label37.TabIndex = 70
        Me.Label37.Text = "Find A/c Name"
        'TextBox3
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(314, 64)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox3.Size = New System.Drawing.Size(106, 24)
        Me.TextBox3.TabIndex = 67
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "0"
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Blue
        Me.Label36.Location = New System.Drawing.Point(216, 66)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(92, 19)
        Me.Label36.TabIndex = 68
        Me.Label36.Text = "Find Rec No."
        'TextBox2
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(107, 65)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox2.Size = New System.Drawing.Size(106, 24)
        Me.TextBox2.TabIndex = 65
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "0"
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Blue
        Me.Label35.Location = New System.Drawing.Point(5, 67)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(92, 19)
        Me.Label35.TabIndex = 66
        Me.Label35.Text = "Find Reg No."
        'Button5
        Me.Button5.Location = New System.Drawing.Point(361, 34)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(61, 28)
        Me.Button5.TabIndex = 64
        Me.Button5.Text = "&Show"
        Me.Button5.UseVisualStyleBackColor = True
        'DateTimePicker2
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(234, 36)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(6)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(127, 24)
        Me.DateTimePicker2.TabIndex = 48
        'DateTimePicker1
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(105, 36)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(6)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(127, 24)
        Me.DateTimePicker1.TabIndex = 46
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(5, 37)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(69, 19)
        Me.Label15.TabIndex = 47
        Me.Label15.Text = "Find Date"
        'TextBox1
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(105, 10)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(106, 24)
        Me.TextBox1.TabIndex = 44
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "0"
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(5, 12)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(98, 19)
        Me.Label14.TabIndex = 45
        Me.Label14.Text = "Find Mob No."
        'DataGridView1sale
        Me.DataGridView1sale.AllowUserToAddRows = False
        Me.DataGridView1sale.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1sale.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1sale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1sale.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7})
        Me.DataGridView1sale.Location = New System.Drawing.Point(919, 442)
        Me.DataGridView1sale.Name = "DataGridView1sale"
        Me.DataGridView1sale.ReadOnly = True
        Me.DataGridView1sale.RowHeadersVisible = False
        Me.DataGridView1sale.Size = New System.Drawing.Size(294, 246)
        Me.DataGridView1sale.TabIndex = 218
        'DataGridViewTextBoxColumn1
        Me.DataGridViewTextBoxColumn1.HeaderText = "Item Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn1.Width = 151
        'DataGridViewTextBoxColumn2
        Me.DataGridViewTextBoxColumn2.HeaderText = "Batch"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 70
        'DataGridViewTextBoxColumn3
        Me.DataGridViewTextBoxColumn3.HeaderText = "Mrp"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 80
        'DataGridViewTextBoxColumn4
        Me.DataGridViewTextBoxColumn4.HeaderText = "Sale"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 80
        'Column1
        Me.Column1.HeaderText = "Qty"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        'Column2
        Me.Column2.HeaderText = "Dis%"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        'Column3
        Me.Column3.HeaderText = "Dis Amt"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        'Column4
        Me.Column4.HeaderText = "Total Amt"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        'Column5
        Me.Column5.HeaderText = "Bill No"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        'Column6
        Me.Column6.HeaderText = "Date"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        'Column7
        Me.Column7.HeaderText = "Reg No"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        'CheckBox2
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.Maroon
        Me.CheckBox2.Location = New System.Drawing.Point(920, 417)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(141, 24)
        Me.CheckBox2.TabIndex = 65
        Me.CheckBox2.Text = "Show Bill . . . ."
        Me.CheckBox2.UseVisualStyleBackColor = True
        'DataGridView1
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column13, Me.Column14, Me.Column15, Me.Column16, Me.Column17, Me.Column24, Me.Column25, Me.Column26, Me.Column27})
        Me.DataGridView1.Location = New System.Drawing.Point(3, 452)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(769, 184)
        Me.DataGridView1.TabIndex = 219
        'Column8
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column8.Frozen = True
        Me.Column8.HeaderText = "Product Name"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 151
        'Column9
        Me.Column9.HeaderText = "Batch No"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Width = 80
        'Column10
        Me.Column10.HeaderText = "Mrp rate"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 80
        'Column11
        Me.Column11.HeaderText = "Sale rate"
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 80
        'Column13
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Column13.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column13.HeaderText = "Qty"
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 50
        'Column14
        Me.Column14.HeaderText = "Dis %"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 60
        'Column15
        Me.Column15.HeaderText = "Dis Amt"
        Me.Column15.Name = "Column15"
        Me.Column15.Width = 80
        'Column16
        Me.Column16.HeaderText = "Tax%"
        Me.Column16.Name = "Column16"
        Me.Column16.Width = 80
        'Column17
        Me.Column17.HeaderText = "Amount"
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        'Column24
        Me.Column24.HeaderText = "Dis Amt"
        Me.Column24.Name = "Column24"
        Me.Column24.ReadOnly = True
        'Column25
        Me.Column25.HeaderText = "Taxable Amt"
        Me.Column25.Name = "Column25"
        Me.Column25.ReadOnly = True
        'Column26
        Me.Column26.HeaderText = "Tax Amt"
        Me.Column26.Name = "Column26"
        Me.Column26.ReadOnly = True
        'Column27
        Me.Column27.HeaderText = "Net Amt"
        Me.Column27.Name = "Column27"
        Me.Column27.ReadOnly = True
        'txtproductname
        Me.txtproductname.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtproductname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproductname.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtproductname.Location = New System.Drawing.Point(3, 427)
        Me.txtproductname.Margin = New System.Windows.Forms.Padding(4)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtproductname.Size = New System.Drawing.Size(152, 24)
        Me.txtproductname.TabIndex = 65
        Me.txtproductname.TabStop = False
        'txtbatchno
        Me.txtbatchno.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtbatchno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbatchno.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbatchno.Location = New System.Drawing.Point(156, 427)
        Me.txtbatchno.Margin = New System.Windows.Forms.Padding(4)
        Me.txtbatchno.Name = "txtbatchno"
        Me.txtbatchno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtbatchno.Size = New System.Drawing.Size(79, 24)
        Me.txtbatchno.TabIndex = 220
        Me.txtbatchno.TabStop = False
        Me.txtbatchno.Text = "-"
        'txtmrp
        Me.txtmrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtmrp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmrp.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmrp.Location = New System.Drawing.Point(236, 427)
        Me.txtmrp.Margin = New System.Windows.Forms.Padding(4)
        Me.txtmrp.Name = "txtmrp"
        Me.txtmrp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtmrp.Size = New System.Drawing.Size(79, 24)
        Me.txtmrp.TabIndex = 221
        Me.txtmrp.TabStop = False
        Me.txtmrp.Text = "0"
        Me.txtmrp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'txtsalerate
        Me.txtsalerate.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtsalerate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtsalerate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsalerate.Location = New System.Drawing.Point(316, 427)
        Me.txtsalerate.Margin = New System.Windows.Forms.Padding(4)
        Me.txtsalerate.Name = "txtsalerate"
        Me.txtsalerate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtsalerate.Size = New System.Drawing.Size(79, 24)
        Me.txtsalerate.TabIndex = 222
        Me.txtsalerate.TabStop = False
        Me.txtsalerate.Text = "0"
        Me.txtsalerate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'txtqty
        Me.txtqty.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtqty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtqty.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtqty.Location = New System.Drawing.Point(396, 427)
        Me.txtqty.Margin = New System.Windows.Forms.Padding(4)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtqty.Size = New System.Drawing.Size(49, 24)
        Me.txtqty.TabIndex = 223
        Me.txtqty.TabStop = False
        Me.txtqty.Text = "0"
        'txtdisper
        Me.txtdisper.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtdisper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdisper.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdisper.Location = New System.Drawing.Point(446, 427)
        Me.txtdisper.Margin = New System.Windows.Forms.Padding(4)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtdisper.Size = New System.Drawing.Size(59, 24)
        Me.txtdisper.TabIndex = 224
        Me.txtdisper.TabStop = False
        Me.txtdisper.Text = "0"
        Me.txtdisper.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'txtdisamt
        Me.txtdisamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtdisamt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdisamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdisamt.Location = New System.Drawing.Point(506, 427)
        Me.txtdisamt.Margin = New System.Windows.Forms.Padding(4)
        Me.txtdisamt.Name = "txtdisamt"
        Me.txtdisamt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtdisamt.Size = New System.Drawing.Size(79, 24)
        Me.txtdisamt.TabIndex = 225
        Me.txtdisamt.TabStop = False
        Me.txtdisamt.Text = "0"
        Me.txtdisamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'txttaxper
        Me.txttaxper.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txttaxper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttaxper.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttaxper.Location = New System.Drawing.Point(586, 427)
        Me.txttaxper.Margin = New System.Windows.Forms.Padding(4)
        Me.txttaxper.Name = "txttaxper"
        Me.txttaxper.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txttaxper.Size = New System.Drawing.Size(79, 24)
        Me.txttaxper.TabIndex = 226
        Me.txttaxper.TabStop = False
        Me.txttaxper.Text = "0"
        Me.txttaxper.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'txtamount
        Me.txtamount.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtamount.Location = New System.Drawing.Point(666, 427)
        Me.txtamount.Margin = New System.Windows.Forms.Padding(4)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.ReadOnly = True
        Me.txtamount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtamount.Size = New System.Drawing.Size(102, 24)
        Me.txtamount.TabIndex = 227
        Me.txtamount.TabStop = False
        Me.txtamount.Text = "0"
        Me.txtamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Button6
        Me.Button6.Location = New System.Drawing.Point(773, 424)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(66, 30)
        Me.Button6.TabIndex = 228
        Me.Button6.Text = "&Add ...."
        Me.Button6.UseVisualStyleBackColor = True
        'DataGridView3
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.Column21, Me.Column22, Me.Column23})
        Me.DataGridView3.Location = New System.Drawing.Point(4, 454)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.Size = New System.Drawing.Size(760, 179)
        Me.DataGridView3.TabIndex = 229
        'DataGridViewTextBoxColumn5
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn5.HeaderText = "Product Name(New F3 , Update  F4 )"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 251
        'DataGridViewTextBoxColumn9
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn9.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 50
        'DataGridViewTextBoxColumn10
        Me.DataGridViewTextBoxColumn10.HeaderText = "Group"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 60
        'Column21
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column21.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column21.HeaderText = "Sale Rate"
        Me.Column21.Name = "Column21"
        Me.Column21.ReadOnly = True
        'Column22
        Me.Column22.HeaderText = "Pur Rate"
        Me.Column22.Name = "Column22"
        Me.Column22.ReadOnly = True
        'Column23
        Me.Column23.HeaderText = "Tax%"
        Me.Column23.Name = "Column23"
        Me.Column23.ReadOnly = True
        'CheckBox3
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.Color.Maroon
        Me.CheckBox3.Location = New System.Drawing.Point(1067, 416)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(199, 20)
        Me.CheckBox3.TabIndex = 230
        Me.CheckBox3.Text = "Check To Search Item ...."
        Me.CheckBox3.UseVisualStyleBackColor = True
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Maroon
        Me.Label40.Location = New System.Drawing.Point(779, 518)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(63, 18)
        Me.Label40.TabIndex = 232
        Me.Label40.Text = "Amount "
        'txtamountfooter
        Me.txtamountfooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtamountfooter.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtamountfooter.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtamountfooter.Location = New System.Drawing.Point(850, 519)
        Me.txtamountfooter.Margin = New System.Windows.Forms.Padding(4)
        Me.txtamountfooter.Name = "txtamountfooter"
        Me.txtamountfooter.ReadOnly = True
        Me.txtamountfooter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtamountfooter.Size = New System.Drawing.Size(60, 17)
        Me.txtamountfooter.TabIndex = 231
        Me.txtamountfooter.TabStop = False
        Me.txtamountfooter.Text = "0"
        Me.txtamountfooter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Maroon
        Me.Label41.Location = New System.Drawing.Point(780, 538)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(64, 18)
        Me.Label41.TabIndex = 234
        Me.Label41.Text = "Dis Amt "
        'txtdisfooter
        Me.txtdisfooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtdisfooter.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdisfooter.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdisfooter.Location = New System.Drawing.Point(850, 539)
        Me.txtdisfooter.Margin = New System.Windows.Forms.Padding(4)
        Me.txtdisfooter.Name = "txtdisfooter"
        Me.txtdisfooter.ReadOnly = True
        Me.txtdisfooter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtdisfooter.Size = New System.Drawing.Size(61, 17)
        Me.txtdisfooter.TabIndex = 233
        Me.txtdisfooter.TabStop = False
        Me.txtdisfooter.Text = "0"
        Me.txtdisfooter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Maroon
        Me.Label42.Location = New System.Drawing.Point(780, 558)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(66, 18)
        Me.Label42.TabIndex = 236
        Me.Label42.Text = "Tax Amt "
        'txttaxamtfooter
        Me.txttaxamtfooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txttaxamtfooter.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttaxamtfooter.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttaxamtfooter.Location = New System.Drawing.Point(850, 559)
        Me.txttaxamtfooter.Margin = New System.Windows.Forms.Padding(4)
        Me.txttaxamtfooter.Name = "txttaxamtfooter"
        Me.txttaxamtfooter.ReadOnly = True
        Me.txttaxamtfooter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txttaxamtfooter.Size = New System.Drawing.Size(61, 17)
        Me.txttaxamtfooter.TabIndex = 235
        Me.txttaxamtfooter.TabStop = False
        Me.txttaxamtfooter.Text = "0"
        Me.txttaxamtfooter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Maroon
        Me.Label43.Location = New System.Drawing.Point(780, 578)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(69, 18)
        Me.Label43.TabIndex = 238
        Me.Label43.Text = "Add/Less"
        'txtaddless
        Me.txtaddless.BackColor = System.Drawing.Color.White
        Me.txtaddless.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddless.Location = New System.Drawing.Point(850, 578)
        Me.txtaddless.Margin = New System.Windows.Forms.Padding(4)
        Me.txtaddless.Name = "txtaddless"
        Me.txtaddless.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtaddless.Size = New System.Drawing.Size(62, 21)
        Me.txtaddless.TabIndex = 237
        Me.txtaddless.TabStop = False
        Me.txtaddless.Text = "0"
        Me.txtaddless.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Maroon
        Me.Label44.Location = New System.Drawing.Point(780, 601)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(73, 18)
        Me.Label44.TabIndex = 240
        Me.Label44.Text = "Round off"
        'txtroundedoff
        Me.txtroundedoff.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtroundedoff.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtroundedoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtroundedoff.Location = New System.Drawing.Point(845, 602)
        Me.txtroundedoff.Margin = New System.Windows.Forms.Padding(4)
        Me.txtroundedoff.Name = "txtroundedoff"
        Me.txtroundedoff.ReadOnly = True
        Me.txtroundedoff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtroundedoff.Size = New System.Drawing.Size(66, 17)
        Me.txtroundedoff.TabIndex = 239
        Me.txtroundedoff.TabStop = False
        Me.txtroundedoff.Text = "0"
        Me.txtroundedoff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Maroon
        Me.Label45.Location = New System.Drawing.Point(780, 621)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(65, 18)
        Me.Label45.TabIndex = 242
        Me.Label45.Text = "Net Amt."
        'txtnetamtfooter
        Me.txtnetamtfooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtnetamtfooter.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtnetamtfooter.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnetamtfooter.ForeColor = System.Drawing.Color.Maroon
        Me.txtnetamtfooter.Location = New System.Drawing.Point(848, 622)
        Me.txtnetamtfooter.Margin = New System.Windows.Forms.Padding(4)
        Me.txtnetamtfooter.Name = "txtnetamtfooter"
        Me.txtnetamtfooter.ReadOnly = True
        Me.txtnetamtfooter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtnetamtfooter.Size = New System.Drawing.Size(63, 17)
        Me.txtnetamtfooter.TabIndex = 241
        Me.txtnetamtfooter.TabStop = False
        Me.txtnetamtfooter.Text = "0"
        Me.txtnetamtfooter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.txtinvno)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.txtseries)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.txtentryno)
        Me.GroupBox5.Location = New System.Drawing.Point(1218, 436)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(137, 236)
        Me.GroupBox5.TabIndex = 243
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Sale Details"
        'Label48
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(10, 65)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(36, 13)
        Me.Label48.TabIndex = 5
        Me.Label48.Text = "inv no"
        'txtinvno
        Me.txtinvno.Location = New System.Drawing.Point(85, 62)
        Me.txtinvno.Name = "txtinvno"
        Me.txtinvno.Size = New System.Drawing.Size(50, 20)
        Me.txtinvno.TabIndex = 4
        Me.txtinvno.Text = "0"
        'Label47
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(10, 42)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(36, 13)
        Me.Label47.TabIndex = 3
        Me.Label47.Text = "Series"
        'txtseries
        Me.txtseries.Location = New System.Drawing.Point(85, 39)
        Me.txtseries.Name = "txtseries"
        Me.txtseries.Size = New System.Drawing.Size(50, 20)
        Me.txtseries.TabIndex = 2
        Me.txtseries.Text = "0"
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(9, 20)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(72, 13)
        Me.Label46.TabIndex = 1
        Me.Label46.Text = "Sale Entry No"
        'txtentryno
        Me.txtentryno.Location = New System.Drawing.Point(84, 17)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(50, 20)
        Me.txtentryno.TabIndex = 0
        Me.txtentryno.Text = "0"
        'CheckBox4
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.ForeColor = System.Drawing.Color.Maroon
        Me.CheckBox4.Location = New System.Drawing.Point(3, 641)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(129, 20)
        Me.CheckBox4.TabIndex = 244
        Me.CheckBox4.Text = "Item Details ...."
        Me.CheckBox4.UseVisualStyleBackColor = True
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Maroon
        Me.Label53.Location = New System.Drawing.Point(5, 661)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(83, 18)
        Me.Label53.TabIndex = 246
        Me.Label53.Text = "Item Stock."
        'txtitemstock
        Me.txtitemstock.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtitemstock.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtitemstock.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtitemstock.ForeColor = System.Drawing.Color.Maroon
        Me.txtitemstock.Location = New System.Drawing.Point(89, 662)
        Me.txtitemstock.Margin = New System.Windows.Forms.Padding(4)
        Me.txtitemstock.Name = "txtitemstock"
        Me.txtitemstock.ReadOnly = True
        Me.txtitemstock.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtitemstock.Size = New System.Drawing.Size(51, 17)
        Me.txtitemstock.TabIndex = 245
        Me.txtitemstock.TabStop = False
        Me.txtitemstock.Text = "0"
        Me.txtitemstock.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'CheckBox5
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.ForeColor = System.Drawing.Color.Maroon
        Me.CheckBox5.Location = New System.Drawing.Point(127, 640)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(164, 20)
        Me.CheckBox5.TabIndex = 247
        Me.CheckBox5.Text = "Non Save Item Sale"
        Me.CheckBox5.UseVisualStyleBackColor = True
        'Button7
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(254, 637)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(129, 30)
        Me.Button7.TabIndex = 248
        Me.Button7.Text = "Refresh Stock"
        Me.Button7.UseVisualStyleBackColor = True
        'DateTimePicker3
        Me.DateTimePicker3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3.Location = New System.Drawing.Point(294, 9)
        Me.DateTimePicker3.Margin = New System.Windows.Forms.Padding(6)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(127, 24)
        Me.DateTimePicker3.TabIndex = 218
        'opticalbill
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1366, 706)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.txtitemstock)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.txtnetamtfooter)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.txtroundedoff)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.txtaddless)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.txttaxamtfooter)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.txtdisfooter)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.txtamountfooter)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.txtamount)
        Me.Controls.Add(Me.txttaxper)
        Me.Controls.Add(Me.txtdisamt)
        Me.Controls.Add(Me.txtdisper)
        Me.Controls.Add(Me.txtqty)
        Me.Controls.Add(Me.txtsalerate)
        Me.Controls.Add(Me.txtmrp)
        Me.Controls.Add(Me.txtbatchno)
        Me.Controls.Add(Me.txtproductname)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.DataGridView1sale)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "opticalbill"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "opticalbill"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.DataGridView2accountname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1sale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
