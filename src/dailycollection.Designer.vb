<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dailycollection
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dailycollection))
        Me.datagrideview1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chksamplealldues = New System.Windows.Forms.CheckBox()
        Me.chkheadwisereport = New System.Windows.Forms.CheckBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.cmbdoctorconstlat = New System.Windows.Forms.ComboBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.chkinsuranceandayushman = New System.Windows.Forms.CheckBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.cmbusername = New System.Windows.Forms.ComboBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.cmbtestname = New System.Windows.Forms.ComboBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1end = New System.Windows.Forms.DateTimePicker()
        Me.datetimepicker1start = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.txtaccountname = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtonlinetotal = New System.Windows.Forms.TextBox()
        Me.txtcashtotal = New System.Windows.Forms.TextBox()
        Me.txtsamplenoof = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtregnoof = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtvouchaerdiff = New System.Windows.Forms.TextBox()
        Me.txtdischargeamtdiff = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtadvrecdiff = New System.Windows.Forms.TextBox()
        Me.txtregamtdiff = New System.Windows.Forms.TextBox()
        Me.txtrefundonline = New System.Windows.Forms.TextBox()
        Me.txtrefundcash = New System.Windows.Forms.TextBox()
        Me.txtvouonline = New System.Windows.Forms.TextBox()
        Me.txtvoucash = New System.Windows.Forms.TextBox()
        Me.txtdischargeonline = New System.Windows.Forms.TextBox()
        Me.txtdischargecash = New System.Windows.Forms.TextBox()
        Me.txtopdbillonline = New System.Windows.Forms.TextBox()
        Me.txtopdbillcash = New System.Windows.Forms.TextBox()
        Me.txtadvreconline = New System.Windows.Forms.TextBox()
        Me.txtadvreccash = New System.Windows.Forms.TextBox()
        Me.txtopdregonline = New System.Windows.Forms.TextBox()
        Me.txtregcash = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtrefundamt = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtonlinerecsample = New System.Windows.Forms.TextBox()
        Me.txtsamplecash = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtdisamt = New System.Windows.Forms.TextBox()
        Me.txtduesamt = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txttotalamt = New System.Windows.Forms.TextBox()
        Me.txtipdamt = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtvoucheramt = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtdischargeamt = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtopdbillamt = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtreceiptamt = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtsampleamttotal = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtopdamt = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DataGridView1samplegroupreport = New System.Windows.Forms.DataGridView()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.DataGridView1testname = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtrefnodaily = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.cmbdepartment = New System.Windows.Forms.ComboBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        CType(Me.datagrideview1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridView1samplegroupreport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1testname, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'datagrideview1
        '
        Me.datagrideview1.AllowUserToAddRows = False
        Me.datagrideview1.BackgroundColor = System.Drawing.Color.White
        Me.datagrideview1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.datagrideview1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datagrideview1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column5, Me.Column2, Me.Column6, Me.Column3, Me.Column7, Me.Column4, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column17, Me.Column18, Me.Column26, Me.Column27, Me.Column28})
        Me.datagrideview1.Location = New System.Drawing.Point(1, 41)
        Me.datagrideview1.Name = "datagrideview1"
        Me.datagrideview1.RowHeadersVisible = False
        Me.datagrideview1.Size = New System.Drawing.Size(903, 464)
        Me.datagrideview1.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "Date"
        Me.Column1.Name = "Column1"
        '
        'Column5
        '
        Me.Column5.HeaderText = "No."
        Me.Column5.Name = "Column5"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Type"
        Me.Column2.Name = "Column2"
        '
        'Column6
        '
        Me.Column6.HeaderText = "Account Name"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 200
        '
        'Column3
        '
        Me.Column3.HeaderText = "Receipt Amount"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 221
        '
        'Column7
        '
        Me.Column7.HeaderText = "Voucher Amount"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 221
        '
        'Column4
        '
        Me.Column4.HeaderText = "Remarks"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 200
        '
        'Column8
        '
        Me.Column8.HeaderText = "CASH/CH/DD/CARD NO"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 160
        '
        'Column9
        '
        Me.Column9.HeaderText = "Other Pay Type"
        Me.Column9.Name = "Column9"
        '
        'Column10
        '
        Me.Column10.HeaderText = "THROUGH"
        Me.Column10.Name = "Column10"
        '
        'Column11
        '
        Me.Column11.HeaderText = "Reg no."
        Me.Column11.Name = "Column11"
        '
        'Column12
        '
        Me.Column12.HeaderText = "Consultant name"
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 200
        '
        'Column13
        '
        Me.Column13.HeaderText = "User Name"
        Me.Column13.Name = "Column13"
        '
        'Column14
        '
        Me.Column14.HeaderText = "Time"
        Me.Column14.Name = "Column14"
        '
        'Column17
        '
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column17.HeaderText = "Patient No"
        Me.Column17.Name = "Column17"
        '
        'Column18
        '
        Me.Column18.HeaderText = "Ref By"
        Me.Column18.Name = "Column18"
        Me.Column18.Width = 200
        '
        'Column26
        '
        Me.Column26.HeaderText = "Cash Pay"
        Me.Column26.Name = "Column26"
        '
        'Column27
        '
        Me.Column27.HeaderText = "Other Pay"
        Me.Column27.Name = "Column27"
        '
        'Column28
        '
        Me.Column28.HeaderText = "Patient Address"
        Me.Column28.Name = "Column28"
        Me.Column28.Width = 151
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.cmbdepartment)
        Me.GroupBox1.Controls.Add(Me.RadioButton5)
        Me.GroupBox1.Controls.Add(Me.chksamplealldues)
        Me.GroupBox1.Controls.Add(Me.chkheadwisereport)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.cmbdoctorconstlat)
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.chkinsuranceandayushman)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.cmbusername)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.cmbtestname)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1end)
        Me.GroupBox1.Controls.Add(Me.datetimepicker1start)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(1, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1362, 683)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "----"
        '
        'chksamplealldues
        '
        Me.chksamplealldues.AutoSize = True
        Me.chksamplealldues.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksamplealldues.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chksamplealldues.Location = New System.Drawing.Point(6, 241)
        Me.chksamplealldues.Name = "chksamplealldues"
        Me.chksamplealldues.Size = New System.Drawing.Size(176, 20)
        Me.chksamplealldues.TabIndex = 76
        Me.chksamplealldues.Text = "All Sample With Deus"
        Me.chksamplealldues.UseVisualStyleBackColor = True
        '
        'chkheadwisereport
        '
        Me.chkheadwisereport.AutoSize = True
        Me.chkheadwisereport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkheadwisereport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkheadwisereport.Location = New System.Drawing.Point(7, 193)
        Me.chkheadwisereport.Name = "chkheadwisereport"
        Me.chkheadwisereport.Size = New System.Drawing.Size(295, 20)
        Me.chkheadwisereport.TabIndex = 75
        Me.chkheadwisereport.Text = "All Report Head Wise (Not Date Wise )"
        Me.chkheadwisereport.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Silver
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Location = New System.Drawing.Point(1025, 78)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(134, 36)
        Me.Button9.TabIndex = 74
        Me.Button9.Text = "SHOW"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'cmbdoctorconstlat
        '
        Me.cmbdoctorconstlat.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdoctorconstlat.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdoctorconstlat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdoctorconstlat.FormattingEnabled = True
        Me.cmbdoctorconstlat.Location = New System.Drawing.Point(946, 48)
        Me.cmbdoctorconstlat.Name = "cmbdoctorconstlat"
        Me.cmbdoctorconstlat.Size = New System.Drawing.Size(209, 28)
        Me.cmbdoctorconstlat.TabIndex = 71
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(950, 22)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(126, 24)
        Me.RadioButton4.TabIndex = 70
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Cons. Doctor"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(377, 193)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(220, 187)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 68
        Me.PictureBox2.TabStop = False
        '
        'chkinsuranceandayushman
        '
        Me.chkinsuranceandayushman.AutoSize = True
        Me.chkinsuranceandayushman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkinsuranceandayushman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkinsuranceandayushman.Location = New System.Drawing.Point(6, 218)
        Me.chkinsuranceandayushman.Name = "chkinsuranceandayushman"
        Me.chkinsuranceandayushman.Size = New System.Drawing.Size(325, 20)
        Me.chkinsuranceandayushman.TabIndex = 69
        Me.chkinsuranceandayushman.Text = "With Show Insurance And Ayushman Amt ...."
        Me.chkinsuranceandayushman.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Silver
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(810, 78)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(133, 35)
        Me.Button6.TabIndex = 66
        Me.Button6.Text = "SHOW"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'cmbusername
        '
        Me.cmbusername.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbusername.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbusername.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbusername.FormattingEnabled = True
        Me.cmbusername.Location = New System.Drawing.Point(731, 48)
        Me.cmbusername.Name = "cmbusername"
        Me.cmbusername.Size = New System.Drawing.Size(209, 28)
        Me.cmbusername.TabIndex = 63
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(735, 22)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(118, 24)
        Me.RadioButton3.TabIndex = 62
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "User Report"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Silver
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(584, 78)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(134, 33)
        Me.Button5.TabIndex = 60
        Me.Button5.Text = "SHOW"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'cmbtestname
        '
        Me.cmbtestname.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbtestname.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbtestname.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbtestname.FormattingEnabled = True
        Me.cmbtestname.Items.AddRange(New Object() {"GENERAL PAYMENT"})
        Me.cmbtestname.Location = New System.Drawing.Point(517, 49)
        Me.cmbtestname.Name = "cmbtestname"
        Me.cmbtestname.Size = New System.Drawing.Size(201, 28)
        Me.cmbtestname.TabIndex = 57
        Me.cmbtestname.Text = "ALL TEST"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(522, 22)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(155, 24)
        Me.RadioButton2.TabIndex = 56
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Test And Service"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(109, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(166, 24)
        Me.RadioButton1.TabIndex = 55
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "All Type Collection"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(104, 132)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(132, 33)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "SHOW"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 20)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "Selct Mode"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"ALL TYPE", "Bank", "A/c", "Phonepe", "Googlepe", "Bharatpe", "Upi", "Cheque", "DD/Draft"})
        Me.ComboBox1.Location = New System.Drawing.Point(106, 46)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(130, 28)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.Text = "ALL TYPE"
        '
        'DateTimePicker1end
        '
        Me.DateTimePicker1end.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1end.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1end.Location = New System.Drawing.Point(106, 105)
        Me.DateTimePicker1end.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker1end.Name = "DateTimePicker1end"
        Me.DateTimePicker1end.Size = New System.Drawing.Size(130, 26)
        Me.DateTimePicker1end.TabIndex = 2
        Me.DateTimePicker1end.Value = New Date(2023, 12, 30, 18, 35, 46, 0)
        '
        'datetimepicker1start
        '
        Me.datetimepicker1start.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datetimepicker1start.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimepicker1start.Location = New System.Drawing.Point(106, 76)
        Me.datetimepicker1start.Margin = New System.Windows.Forms.Padding(4)
        Me.datetimepicker1start.Name = "datetimepicker1start"
        Me.datetimepicker1start.Size = New System.Drawing.Size(129, 26)
        Me.datetimepicker1start.TabIndex = 1
        Me.datetimepicker1start.Value = New Date(2023, 12, 30, 18, 35, 46, 0)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 73)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 24)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "Date :"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1378, 39)
        Me.GroupBox2.TabIndex = 45
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "---"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(1199, 11)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(145, 17)
        Me.CheckBox1.TabIndex = 160
        Me.CheckBox1.Text = "VIEW RPT SETTING"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(7, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(329, 24)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "Daily Collection And Expenses Report"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(650, 650)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(89, 30)
        Me.Button2.TabIndex = 46
        Me.Button2.Text = "&Print"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(40, 654)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(88, 20)
        Me.LinkLabel1.TabIndex = 47
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "RE-OPEN"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(826, 650)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(88, 30)
        Me.Button3.TabIndex = 48
        Me.Button3.Text = "&Cancel"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(738, 650)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(89, 30)
        Me.Button4.TabIndex = 49
        Me.Button4.Text = "&Excel"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1222, 46)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(23, 34)
        Me.PictureBox1.TabIndex = 161
        Me.PictureBox1.TabStop = False
        '
        'txtregno
        '
        Me.txtregno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtregno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtregno.Location = New System.Drawing.Point(1089, 43)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtregno.Size = New System.Drawing.Size(124, 22)
        Me.txtregno.TabIndex = 162
        '
        'txtaccountname
        '
        Me.txtaccountname.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtaccountname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaccountname.Location = New System.Drawing.Point(1089, 66)
        Me.txtaccountname.Name = "txtaccountname"
        Me.txtaccountname.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtaccountname.Size = New System.Drawing.Size(222, 22)
        Me.txtaccountname.TabIndex = 163
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(915, 44)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(186, 20)
        Me.Label5.TabIndex = 62
        Me.Label5.Text = "Search Reg No. ..............."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(915, 68)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(173, 20)
        Me.Label6.TabIndex = 164
        Me.Label6.Text = "Search Account Name."
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.txtonlinetotal)
        Me.GroupBox3.Controls.Add(Me.txtcashtotal)
        Me.GroupBox3.Controls.Add(Me.txtsamplenoof)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.txtregnoof)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.txtvouchaerdiff)
        Me.GroupBox3.Controls.Add(Me.txtdischargeamtdiff)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.txtadvrecdiff)
        Me.GroupBox3.Controls.Add(Me.txtregamtdiff)
        Me.GroupBox3.Controls.Add(Me.txtrefundonline)
        Me.GroupBox3.Controls.Add(Me.txtrefundcash)
        Me.GroupBox3.Controls.Add(Me.txtvouonline)
        Me.GroupBox3.Controls.Add(Me.txtvoucash)
        Me.GroupBox3.Controls.Add(Me.txtdischargeonline)
        Me.GroupBox3.Controls.Add(Me.txtdischargecash)
        Me.GroupBox3.Controls.Add(Me.txtopdbillonline)
        Me.GroupBox3.Controls.Add(Me.txtopdbillcash)
        Me.GroupBox3.Controls.Add(Me.txtadvreconline)
        Me.GroupBox3.Controls.Add(Me.txtadvreccash)
        Me.GroupBox3.Controls.Add(Me.txtopdregonline)
        Me.GroupBox3.Controls.Add(Me.txtregcash)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.txtrefundamt)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.txtonlinerecsample)
        Me.GroupBox3.Controls.Add(Me.txtsamplecash)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.txtdisamt)
        Me.GroupBox3.Controls.Add(Me.txtduesamt)
        Me.GroupBox3.Controls.Add(Me.Button8)
        Me.GroupBox3.Controls.Add(Me.LinkLabel3)
        Me.GroupBox3.Controls.Add(Me.LinkLabel2)
        Me.GroupBox3.Controls.Add(Me.Button7)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.txttotalamt)
        Me.GroupBox3.Controls.Add(Me.txtipdamt)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.txtvoucheramt)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.txtdischargeamt)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.txtopdbillamt)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.txtreceiptamt)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.txtsampleamttotal)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.txtopdamt)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Location = New System.Drawing.Point(914, 268)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(449, 280)
        Me.GroupBox3.TabIndex = 165
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "---"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(221, 206)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(12, 16)
        Me.Label25.TabIndex = 206
        Me.Label25.Text = "-"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(220, 182)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(12, 16)
        Me.Label7.TabIndex = 205
        Me.Label7.Text = "-"
        '
        'txtonlinetotal
        '
        Me.txtonlinetotal.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtonlinetotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtonlinetotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtonlinetotal.ForeColor = System.Drawing.Color.Maroon
        Me.txtonlinetotal.Location = New System.Drawing.Point(314, 226)
        Me.txtonlinetotal.Name = "txtonlinetotal"
        Me.txtonlinetotal.ReadOnly = True
        Me.txtonlinetotal.Size = New System.Drawing.Size(62, 19)
        Me.txtonlinetotal.TabIndex = 204
        Me.txtonlinetotal.Text = "0"
        Me.txtonlinetotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtcashtotal
        '
        Me.txtcashtotal.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtcashtotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcashtotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcashtotal.ForeColor = System.Drawing.Color.Maroon
        Me.txtcashtotal.Location = New System.Drawing.Point(236, 227)
        Me.txtcashtotal.Name = "txtcashtotal"
        Me.txtcashtotal.ReadOnly = True
        Me.txtcashtotal.Size = New System.Drawing.Size(71, 19)
        Me.txtcashtotal.TabIndex = 203
        Me.txtcashtotal.Text = "0"
        Me.txtcashtotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtsamplenoof
        '
        Me.txtsamplenoof.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtsamplenoof.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtsamplenoof.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsamplenoof.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtsamplenoof.Location = New System.Drawing.Point(383, 68)
        Me.txtsamplenoof.Name = "txtsamplenoof"
        Me.txtsamplenoof.ReadOnly = True
        Me.txtsamplenoof.Size = New System.Drawing.Size(65, 19)
        Me.txtsamplenoof.TabIndex = 202
        Me.txtsamplenoof.Text = "0"
        Me.txtsamplenoof.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Location = New System.Drawing.Point(382, 44)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(82, 15)
        Me.Label24.TabIndex = 201
        Me.Label24.Text = "Sample No of"
        '
        'txtregnoof
        '
        Me.txtregnoof.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtregnoof.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtregnoof.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtregnoof.Location = New System.Drawing.Point(129, -1)
        Me.txtregnoof.Name = "txtregnoof"
        Me.txtregnoof.ReadOnly = True
        Me.txtregnoof.Size = New System.Drawing.Size(80, 19)
        Me.txtregnoof.TabIndex = 200
        Me.txtregnoof.Text = "0"
        Me.txtregnoof.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(46, 3)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(71, 16)
        Me.Label20.TabIndex = 199
        Me.Label20.Text = "Reg No Of"
        '
        'txtvouchaerdiff
        '
        Me.txtvouchaerdiff.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtvouchaerdiff.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtvouchaerdiff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvouchaerdiff.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtvouchaerdiff.Location = New System.Drawing.Point(384, 182)
        Me.txtvouchaerdiff.Name = "txtvouchaerdiff"
        Me.txtvouchaerdiff.ReadOnly = True
        Me.txtvouchaerdiff.Size = New System.Drawing.Size(62, 15)
        Me.txtvouchaerdiff.TabIndex = 198
        Me.txtvouchaerdiff.Text = "0"
        Me.txtvouchaerdiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtdischargeamtdiff
        '
        Me.txtdischargeamtdiff.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtdischargeamtdiff.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdischargeamtdiff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdischargeamtdiff.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtdischargeamtdiff.Location = New System.Drawing.Point(383, 158)
        Me.txtdischargeamtdiff.Name = "txtdischargeamtdiff"
        Me.txtdischargeamtdiff.ReadOnly = True
        Me.txtdischargeamtdiff.Size = New System.Drawing.Size(62, 15)
        Me.txtdischargeamtdiff.TabIndex = 197
        Me.txtdischargeamtdiff.Text = "0"
        Me.txtdischargeamtdiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(394, 2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 15)
        Me.Label19.TabIndex = 196
        Me.Label19.Text = "Diff Amt"
        '
        'txtadvrecdiff
        '
        Me.txtadvrecdiff.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtadvrecdiff.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtadvrecdiff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtadvrecdiff.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtadvrecdiff.Location = New System.Drawing.Point(384, 95)
        Me.txtadvrecdiff.Name = "txtadvrecdiff"
        Me.txtadvrecdiff.ReadOnly = True
        Me.txtadvrecdiff.Size = New System.Drawing.Size(63, 15)
        Me.txtadvrecdiff.TabIndex = 195
        Me.txtadvrecdiff.Text = "0"
        Me.txtadvrecdiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtregamtdiff
        '
        Me.txtregamtdiff.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtregamtdiff.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtregamtdiff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtregamtdiff.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtregamtdiff.Location = New System.Drawing.Point(381, 22)
        Me.txtregamtdiff.Name = "txtregamtdiff"
        Me.txtregamtdiff.ReadOnly = True
        Me.txtregamtdiff.Size = New System.Drawing.Size(63, 15)
        Me.txtregamtdiff.TabIndex = 194
        Me.txtregamtdiff.Text = "0"
        Me.txtregamtdiff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtrefundonline
        '
        Me.txtrefundonline.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtrefundonline.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtrefundonline.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrefundonline.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtrefundonline.Location = New System.Drawing.Point(315, 206)
        Me.txtrefundonline.Name = "txtrefundonline"
        Me.txtrefundonline.ReadOnly = True
        Me.txtrefundonline.Size = New System.Drawing.Size(62, 15)
        Me.txtrefundonline.TabIndex = 193
        Me.txtrefundonline.Text = "0"
        Me.txtrefundonline.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtrefundcash
        '
        Me.txtrefundcash.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtrefundcash.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtrefundcash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrefundcash.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtrefundcash.Location = New System.Drawing.Point(237, 206)
        Me.txtrefundcash.Name = "txtrefundcash"
        Me.txtrefundcash.ReadOnly = True
        Me.txtrefundcash.Size = New System.Drawing.Size(70, 15)
        Me.txtrefundcash.TabIndex = 192
        Me.txtrefundcash.Text = "0"
        Me.txtrefundcash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtvouonline
        '
        Me.txtvouonline.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtvouonline.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtvouonline.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvouonline.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtvouonline.Location = New System.Drawing.Point(315, 183)
        Me.txtvouonline.Name = "txtvouonline"
        Me.txtvouonline.ReadOnly = True
        Me.txtvouonline.Size = New System.Drawing.Size(62, 15)
        Me.txtvouonline.TabIndex = 191
        Me.txtvouonline.Text = "0"
        Me.txtvouonline.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtvoucash
        '
        Me.txtvoucash.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtvoucash.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtvoucash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvoucash.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtvoucash.Location = New System.Drawing.Point(237, 183)
        Me.txtvoucash.Name = "txtvoucash"
        Me.txtvoucash.ReadOnly = True
        Me.txtvoucash.Size = New System.Drawing.Size(70, 15)
        Me.txtvoucash.TabIndex = 190
        Me.txtvoucash.Text = "0"
        Me.txtvoucash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtdischargeonline
        '
        Me.txtdischargeonline.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtdischargeonline.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdischargeonline.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdischargeonline.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtdischargeonline.Location = New System.Drawing.Point(316, 159)
        Me.txtdischargeonline.Name = "txtdischargeonline"
        Me.txtdischargeonline.ReadOnly = True
        Me.txtdischargeonline.Size = New System.Drawing.Size(62, 15)
        Me.txtdischargeonline.TabIndex = 189
        Me.txtdischargeonline.Text = "0"
        Me.txtdischargeonline.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtdischargecash
        '
        Me.txtdischargecash.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtdischargecash.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdischargecash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdischargecash.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtdischargecash.Location = New System.Drawing.Point(238, 159)
        Me.txtdischargecash.Name = "txtdischargecash"
        Me.txtdischargecash.ReadOnly = True
        Me.txtdischargecash.Size = New System.Drawing.Size(70, 15)
        Me.txtdischargecash.TabIndex = 188
        Me.txtdischargecash.Text = "0"
        Me.txtdischargecash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtopdbillonline
        '
        Me.txtopdbillonline.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtopdbillonline.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtopdbillonline.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtopdbillonline.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtopdbillonline.Location = New System.Drawing.Point(316, 115)
        Me.txtopdbillonline.Name = "txtopdbillonline"
        Me.txtopdbillonline.ReadOnly = True
        Me.txtopdbillonline.Size = New System.Drawing.Size(62, 15)
        Me.txtopdbillonline.TabIndex = 187
        Me.txtopdbillonline.Text = "0"
        Me.txtopdbillonline.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtopdbillcash
        '
        Me.txtopdbillcash.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtopdbillcash.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtopdbillcash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtopdbillcash.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtopdbillcash.Location = New System.Drawing.Point(238, 115)
        Me.txtopdbillcash.Name = "txtopdbillcash"
        Me.txtopdbillcash.ReadOnly = True
        Me.txtopdbillcash.Size = New System.Drawing.Size(70, 15)
        Me.txtopdbillcash.TabIndex = 186
        Me.txtopdbillcash.Text = "0"
        Me.txtopdbillcash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtadvreconline
        '
        Me.txtadvreconline.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtadvreconline.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtadvreconline.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtadvreconline.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtadvreconline.Location = New System.Drawing.Point(317, 95)
        Me.txtadvreconline.Name = "txtadvreconline"
        Me.txtadvreconline.ReadOnly = True
        Me.txtadvreconline.Size = New System.Drawing.Size(62, 15)
        Me.txtadvreconline.TabIndex = 185
        Me.txtadvreconline.Text = "0"
        Me.txtadvreconline.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtadvreccash
        '
        Me.txtadvreccash.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtadvreccash.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtadvreccash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtadvreccash.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtadvreccash.Location = New System.Drawing.Point(238, 95)
        Me.txtadvreccash.Name = "txtadvreccash"
        Me.txtadvreccash.ReadOnly = True
        Me.txtadvreccash.Size = New System.Drawing.Size(70, 15)
        Me.txtadvreccash.TabIndex = 184
        Me.txtadvreccash.Text = "0"
        Me.txtadvreccash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtopdregonline
        '
        Me.txtopdregonline.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtopdregonline.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtopdregonline.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtopdregonline.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtopdregonline.Location = New System.Drawing.Point(315, 23)
        Me.txtopdregonline.Name = "txtopdregonline"
        Me.txtopdregonline.ReadOnly = True
        Me.txtopdregonline.Size = New System.Drawing.Size(63, 15)
        Me.txtopdregonline.TabIndex = 183
        Me.txtopdregonline.Text = "0"
        Me.txtopdregonline.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtregcash
        '
        Me.txtregcash.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtregcash.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtregcash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtregcash.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtregcash.Location = New System.Drawing.Point(238, 24)
        Me.txtregcash.Name = "txtregcash"
        Me.txtregcash.ReadOnly = True
        Me.txtregcash.Size = New System.Drawing.Size(69, 15)
        Me.txtregcash.TabIndex = 182
        Me.txtregcash.Text = "0"
        Me.txtregcash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(304, 3)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(76, 15)
        Me.Label23.TabIndex = 181
        Me.Label23.Text = "Online/Other"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(253, 4)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(50, 15)
        Me.Label22.TabIndex = 180
        Me.Label22.Text = "Cash ...."
        '
        'txtrefundamt
        '
        Me.txtrefundamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtrefundamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrefundamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtrefundamt.Location = New System.Drawing.Point(129, 204)
        Me.txtrefundamt.Name = "txtrefundamt"
        Me.txtrefundamt.ReadOnly = True
        Me.txtrefundamt.Size = New System.Drawing.Size(80, 19)
        Me.txtrefundamt.TabIndex = 179
        Me.txtrefundamt.Text = "0"
        Me.txtrefundamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(27, 205)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(97, 16)
        Me.Label21.TabIndex = 178
        Me.Label21.Text = "REFUND AMT"
        '
        'txtonlinerecsample
        '
        Me.txtonlinerecsample.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtonlinerecsample.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtonlinerecsample.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtonlinerecsample.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtonlinerecsample.Location = New System.Drawing.Point(315, 45)
        Me.txtonlinerecsample.Name = "txtonlinerecsample"
        Me.txtonlinerecsample.ReadOnly = True
        Me.txtonlinerecsample.Size = New System.Drawing.Size(62, 15)
        Me.txtonlinerecsample.TabIndex = 176
        Me.txtonlinerecsample.Text = "0"
        Me.txtonlinerecsample.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtsamplecash
        '
        Me.txtsamplecash.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtsamplecash.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtsamplecash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsamplecash.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtsamplecash.Location = New System.Drawing.Point(237, 45)
        Me.txtsamplecash.Name = "txtsamplecash"
        Me.txtsamplecash.ReadOnly = True
        Me.txtsamplecash.Size = New System.Drawing.Size(70, 15)
        Me.txtsamplecash.TabIndex = 174
        Me.txtsamplecash.Text = "0"
        Me.txtsamplecash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(214, 68)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(95, 15)
        Me.Label18.TabIndex = 173
        Me.Label18.Text = "Sample Dis Amt"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(16, 69)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(109, 15)
        Me.Label16.TabIndex = 172
        Me.Label16.Text = "Sample Duest Amt"
        '
        'txtdisamt
        '
        Me.txtdisamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtdisamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdisamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdisamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtdisamt.Location = New System.Drawing.Point(315, 69)
        Me.txtdisamt.Name = "txtdisamt"
        Me.txtdisamt.ReadOnly = True
        Me.txtdisamt.Size = New System.Drawing.Size(65, 19)
        Me.txtdisamt.TabIndex = 171
        Me.txtdisamt.Text = "0"
        Me.txtdisamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtduesamt
        '
        Me.txtduesamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtduesamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtduesamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtduesamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtduesamt.Location = New System.Drawing.Point(129, 68)
        Me.txtduesamt.Name = "txtduesamt"
        Me.txtduesamt.ReadOnly = True
        Me.txtduesamt.Size = New System.Drawing.Size(79, 19)
        Me.txtduesamt.TabIndex = 170
        Me.txtduesamt.Text = "0"
        Me.txtduesamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(279, 253)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(84, 24)
        Me.Button8.TabIndex = 169
        Me.Button8.Text = "&Print Detail"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.Location = New System.Drawing.Point(214, 46)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(23, 16)
        Me.LinkLabel3.TabIndex = 168
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "@"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(213, 23)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(23, 16)
        Me.LinkLabel2.TabIndex = 167
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "@"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(364, 252)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(77, 24)
        Me.Button7.TabIndex = 166
        Me.Button7.Text = "&Print Short"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(53, 230)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 16)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Tot Amt."
        '
        'txttotalamt
        '
        Me.txttotalamt.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.txttotalamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttotalamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotalamt.ForeColor = System.Drawing.Color.Maroon
        Me.txttotalamt.Location = New System.Drawing.Point(128, 228)
        Me.txttotalamt.Name = "txttotalamt"
        Me.txttotalamt.ReadOnly = True
        Me.txttotalamt.Size = New System.Drawing.Size(81, 19)
        Me.txttotalamt.TabIndex = 14
        Me.txttotalamt.Text = "0"
        Me.txttotalamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtipdamt
        '
        Me.txtipdamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtipdamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtipdamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtipdamt.Location = New System.Drawing.Point(128, 134)
        Me.txtipdamt.Name = "txtipdamt"
        Me.txtipdamt.ReadOnly = True
        Me.txtipdamt.Size = New System.Drawing.Size(82, 19)
        Me.txtipdamt.TabIndex = 13
        Me.txtipdamt.Text = "0"
        Me.txtipdamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(62, 136)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(62, 16)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "IPD AMT"
        '
        'txtvoucheramt
        '
        Me.txtvoucheramt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtvoucheramt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvoucheramt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtvoucheramt.Location = New System.Drawing.Point(128, 180)
        Me.txtvoucheramt.Name = "txtvoucheramt"
        Me.txtvoucheramt.ReadOnly = True
        Me.txtvoucheramt.Size = New System.Drawing.Size(82, 19)
        Me.txtvoucheramt.TabIndex = 11
        Me.txtvoucheramt.Text = "0"
        Me.txtvoucheramt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(17, 182)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(107, 16)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "VOUCHER AMT"
        '
        'txtdischargeamt
        '
        Me.txtdischargeamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdischargeamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdischargeamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtdischargeamt.Location = New System.Drawing.Point(128, 157)
        Me.txtdischargeamt.Name = "txtdischargeamt"
        Me.txtdischargeamt.ReadOnly = True
        Me.txtdischargeamt.Size = New System.Drawing.Size(82, 19)
        Me.txtdischargeamt.TabIndex = 9
        Me.txtdischargeamt.Text = "0"
        Me.txtdischargeamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(5, 159)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(119, 16)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "DISCHARGE AMT"
        '
        'txtopdbillamt
        '
        Me.txtopdbillamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtopdbillamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtopdbillamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtopdbillamt.Location = New System.Drawing.Point(128, 112)
        Me.txtopdbillamt.Name = "txtopdbillamt"
        Me.txtopdbillamt.ReadOnly = True
        Me.txtopdbillamt.Size = New System.Drawing.Size(82, 19)
        Me.txtopdbillamt.TabIndex = 7
        Me.txtopdbillamt.Text = "0"
        Me.txtopdbillamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(26, 113)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(98, 16)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "OPD BILL AMT"
        '
        'txtreceiptamt
        '
        Me.txtreceiptamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtreceiptamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtreceiptamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtreceiptamt.Location = New System.Drawing.Point(128, 91)
        Me.txtreceiptamt.Name = "txtreceiptamt"
        Me.txtreceiptamt.ReadOnly = True
        Me.txtreceiptamt.Size = New System.Drawing.Size(81, 19)
        Me.txtreceiptamt.TabIndex = 5
        Me.txtreceiptamt.Text = "0"
        Me.txtreceiptamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(18, 92)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(99, 16)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "ADV REC AMT"
        '
        'txtsampleamttotal
        '
        Me.txtsampleamttotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtsampleamttotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsampleamttotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtsampleamttotal.Location = New System.Drawing.Point(129, 45)
        Me.txtsampleamttotal.Name = "txtsampleamttotal"
        Me.txtsampleamttotal.ReadOnly = True
        Me.txtsampleamttotal.Size = New System.Drawing.Size(80, 19)
        Me.txtsampleamttotal.TabIndex = 3
        Me.txtsampleamttotal.Text = "0"
        Me.txtsampleamttotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(31, 47)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 16)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "SAMPLE AMT"
        '
        'txtopdamt
        '
        Me.txtopdamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtopdamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtopdamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtopdamt.Location = New System.Drawing.Point(129, 22)
        Me.txtopdamt.Name = "txtopdamt"
        Me.txtopdamt.ReadOnly = True
        Me.txtopdamt.Size = New System.Drawing.Size(80, 19)
        Me.txtopdamt.TabIndex = 1
        Me.txtopdamt.Text = "0"
        Me.txtopdamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(45, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 16)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "REG AMT"
        '
        'DataGridView1samplegroupreport
        '
        Me.DataGridView1samplegroupreport.AllowUserToAddRows = False
        Me.DataGridView1samplegroupreport.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1samplegroupreport.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1samplegroupreport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1samplegroupreport.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column15, Me.Column16, Me.Column20, Me.Column21, Me.Column24, Me.Column29, Me.Column30, Me.Column31, Me.Column32})
        Me.DataGridView1samplegroupreport.Location = New System.Drawing.Point(915, 94)
        Me.DataGridView1samplegroupreport.Name = "DataGridView1samplegroupreport"
        Me.DataGridView1samplegroupreport.RowHeadersVisible = False
        Me.DataGridView1samplegroupreport.Size = New System.Drawing.Size(448, 171)
        Me.DataGridView1samplegroupreport.TabIndex = 166
        '
        'Column15
        '
        Me.Column15.HeaderText = "Test Group / Department Name"
        Me.Column15.Name = "Column15"
        Me.Column15.Width = 200
        '
        'Column16
        '
        Me.Column16.HeaderText = "Total Cash Receive Amt"
        Me.Column16.Name = "Column16"
        Me.Column16.Width = 151
        '
        'Column20
        '
        Me.Column20.HeaderText = "Cash Rec Reg Patient"
        Me.Column20.Name = "Column20"
        Me.Column20.Width = 141
        '
        'Column21
        '
        Me.Column21.HeaderText = "Cash Rec UnReg Patient"
        Me.Column21.Name = "Column21"
        Me.Column21.Width = 151
        '
        'Column24
        '
        Me.Column24.HeaderText = "No Of Reg"
        Me.Column24.Name = "Column24"
        '
        'Column29
        '
        Me.Column29.HeaderText = "No Of Unreg"
        Me.Column29.Name = "Column29"
        '
        'Column30
        '
        Me.Column30.HeaderText = "Cash Rec"
        Me.Column30.Name = "Column30"
        '
        'Column31
        '
        Me.Column31.HeaderText = "Online Rec"
        Me.Column31.Name = "Column31"
        '
        'Column32
        '
        Me.Column32.HeaderText = "Total Bill Amt"
        Me.Column32.Name = "Column32"
        Me.Column32.Width = 121
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(5, 510)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(241, 16)
        Me.Label17.TabIndex = 168
        Me.Label17.Text = "Please Check Sample Entry No :- "
        '
        'DataGridView1testname
        '
        Me.DataGridView1testname.AllowUserToAddRows = False
        Me.DataGridView1testname.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1testname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1testname.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.Column19, Me.DataGridViewTextBoxColumn2, Me.Column22, Me.Column23, Me.Column25})
        Me.DataGridView1testname.Location = New System.Drawing.Point(915, 553)
        Me.DataGridView1testname.Name = "DataGridView1testname"
        Me.DataGridView1testname.RowHeadersVisible = False
        Me.DataGridView1testname.Size = New System.Drawing.Size(446, 131)
        Me.DataGridView1testname.TabIndex = 169
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Test Group "
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 145
        '
        'Column19
        '
        Me.Column19.HeaderText = "Test Name"
        Me.Column19.Name = "Column19"
        Me.Column19.Width = 160
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Rec Amt"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 75
        '
        'Column22
        '
        Me.Column22.HeaderText = "Reg Patient"
        Me.Column22.Name = "Column22"
        '
        'Column23
        '
        Me.Column23.HeaderText = "Unreg Patient"
        Me.Column23.Name = "Column23"
        Me.Column23.Width = 111
        '
        'Column25
        '
        Me.Column25.HeaderText = "no of"
        Me.Column25.Name = "Column25"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(239, 508)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(100, 22)
        Me.TextBox1.TabIndex = 170
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(475, 650)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(177, 30)
        Me.Button10.TabIndex = 171
        Me.Button10.Text = "&User Payment Report - 1"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(130, 650)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(169, 30)
        Me.Button11.TabIndex = 172
        Me.Button11.Text = "Check Sample Error ...."
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(299, 650)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(177, 30)
        Me.Button12.TabIndex = 173
        Me.Button12.Text = "&User Payment Report - 2"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(746, 511)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 16)
        Me.Label4.TabIndex = 174
        Me.Label4.Text = "Refrence No :."
        '
        'txtrefnodaily
        '
        Me.txtrefnodaily.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtrefnodaily.Location = New System.Drawing.Point(856, 508)
        Me.txtrefnodaily.Name = "txtrefnodaily"
        Me.txtrefnodaily.ReadOnly = True
        Me.txtrefnodaily.Size = New System.Drawing.Size(48, 20)
        Me.txtrefnodaily.TabIndex = 175
        Me.txtrefnodaily.Text = "0"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Silver
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Location = New System.Drawing.Point(379, 78)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(134, 33)
        Me.Button13.TabIndex = 79
        Me.Button13.Text = "SHOW"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'cmbdepartment
        '
        Me.cmbdepartment.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdepartment.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdepartment.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdepartment.FormattingEnabled = True
        Me.cmbdepartment.Items.AddRange(New Object() {"OPD REGISTRATION", "LAB/SAMPLE", "IPD", "DISCHARGE", "ADV RECEIPT", "EXP A/C", "OPD BILL"})
        Me.cmbdepartment.Location = New System.Drawing.Point(317, 49)
        Me.cmbdepartment.Name = "cmbdepartment"
        Me.cmbdepartment.Size = New System.Drawing.Size(196, 28)
        Me.cmbdepartment.TabIndex = 78
        Me.cmbdepartment.Text = "ALL"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(315, 21)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(158, 24)
        Me.RadioButton5.TabIndex = 77
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Department Wise"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'dailycollection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(1366, 745)
        Me.Controls.Add(Me.txtrefnodaily)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.DataGridView1samplegroupreport)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtaccountname)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.datagrideview1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.DataGridView1testname)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "dailycollection"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dailycollection"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.datagrideview1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DataGridView1samplegroupreport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1testname, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
