Partial Class userpaymentreport2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.datetimepicker1estbooking = New System.Windows.Forms.DateTimePicker()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.datagrideview1 = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView2user = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1all = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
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
        Me.txtopregcash = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtrefundamt = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtotherrec = New System.Windows.Forms.TextBox()
        Me.txtcashrec = New System.Windows.Forms.TextBox()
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
        Me.txtsamplerecamt = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtopdamt = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DataGridView1sample = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox2.SuspendLayout()
        CType(Me.datagrideview1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2user, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1all, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridView1sample, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(-1, -2)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(1330, 32)
        Me.GroupBox2.TabIndex = 46
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "---"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(6, 6)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(328, 24)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "User Collection And Expenses Report"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(136, 32)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(137, 26)
        Me.DateTimePicker1.TabIndex = 49
        Me.DateTimePicker1.Value = New Date(2024, 1, 7, 0, 0, 0, 0)
        '
        'datetimepicker1estbooking
        '
        Me.datetimepicker1estbooking.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datetimepicker1estbooking.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimepicker1estbooking.Location = New System.Drawing.Point(3, 32)
        Me.datetimepicker1estbooking.Name = "datetimepicker1estbooking"
        Me.datetimepicker1estbooking.Size = New System.Drawing.Size(131, 26)
        Me.datetimepicker1estbooking.TabIndex = 48
        Me.datetimepicker1estbooking.Value = New Date(2024, 1, 7, 0, 0, 0, 0)
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(932, 480)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(67, 36)
        Me.Button4.TabIndex = 52
        Me.Button4.Text = "&Excel"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(933, 516)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(66, 36)
        Me.Button3.TabIndex = 51
        Me.Button3.Text = "&Back"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(275, 31)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 29)
        Me.Button2.TabIndex = 50
        Me.Button2.Text = "&Show"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'datagrideview1
        '
        Me.datagrideview1.AllowUserToAddRows = False
        Me.datagrideview1.BackgroundColor = System.Drawing.Color.White
        Me.datagrideview1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.datagrideview1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datagrideview1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.datagrideview1.Location = New System.Drawing.Point(4, 60)
        Me.datagrideview1.Margin = New System.Windows.Forms.Padding(2)
        Me.datagrideview1.Name = "datagrideview1"
        Me.datagrideview1.RowHeadersVisible = False
        Me.datagrideview1.Size = New System.Drawing.Size(992, 383)
        Me.datagrideview1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(931, 447)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(67, 34)
        Me.Button1.TabIndex = 53
        Me.Button1.Text = "&Print"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DataGridView2user
        '
        Me.DataGridView2user.AllowUserToAddRows = False
        Me.DataGridView2user.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGridView2user.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView2user.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2user.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.Column24, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.DataGridView2user.Location = New System.Drawing.Point(3, 447)
        Me.DataGridView2user.Margin = New System.Windows.Forms.Padding(2)
        Me.DataGridView2user.Name = "DataGridView2user"
        Me.DataGridView2user.RowHeadersVisible = False
        Me.DataGridView2user.Size = New System.Drawing.Size(476, 166)
        Me.DataGridView2user.TabIndex = 54
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "User Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 151
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn3.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 90
        '
        'Column24
        '
        Me.Column24.HeaderText = "Patient Name"
        Me.Column24.Name = "Column24"
        Me.Column24.Width = 121
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Entry No"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Reg No"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn6.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 80
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Cash"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Online"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 121
        '
        'DataGridView1all
        '
        Me.DataGridView1all.AllowUserToAddRows = False
        Me.DataGridView1all.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1all.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1all.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1all.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.Column26, Me.Column27})
        Me.DataGridView1all.Location = New System.Drawing.Point(999, 60)
        Me.DataGridView1all.Name = "DataGridView1all"
        Me.DataGridView1all.RowHeadersVisible = False
        Me.DataGridView1all.Size = New System.Drawing.Size(322, 286)
        Me.DataGridView1all.TabIndex = 55
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "No."
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "Account Name"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 200
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "Receipt Amount"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 221
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Voucher Amount"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 221
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "Remarks"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 200
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "CASH/CH/DD/CARD NO"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 160
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "Other Pay Type"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "THROUGH"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "Reg no."
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "Consultant name"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 200
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "User Name"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn23.HeaderText = "Patient No"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "Ref By"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 200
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
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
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
        Me.GroupBox3.Controls.Add(Me.txtopregcash)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.txtrefundamt)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.txtotherrec)
        Me.GroupBox3.Controls.Add(Me.txtcashrec)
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
        Me.GroupBox3.Controls.Add(Me.txtsamplerecamt)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.txtopdamt)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Location = New System.Drawing.Point(999, 352)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(449, 271)
        Me.GroupBox3.TabIndex = 166
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "---"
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
        Me.txtrefundonline.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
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
        Me.txtrefundcash.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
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
        Me.txtvouonline.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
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
        Me.txtvoucash.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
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
        'txtopregcash
        '
        Me.txtopregcash.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtopregcash.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtopregcash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtopregcash.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtopregcash.Location = New System.Drawing.Point(238, 24)
        Me.txtopregcash.Name = "txtopregcash"
        Me.txtopregcash.ReadOnly = True
        Me.txtopregcash.Size = New System.Drawing.Size(69, 15)
        Me.txtopregcash.TabIndex = 182
        Me.txtopregcash.Text = "0"
        Me.txtopregcash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txtotherrec
        '
        Me.txtotherrec.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtotherrec.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtotherrec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtotherrec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtotherrec.Location = New System.Drawing.Point(315, 45)
        Me.txtotherrec.Name = "txtotherrec"
        Me.txtotherrec.ReadOnly = True
        Me.txtotherrec.Size = New System.Drawing.Size(62, 15)
        Me.txtotherrec.TabIndex = 176
        Me.txtotherrec.Text = "0"
        Me.txtotherrec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtcashrec
        '
        Me.txtcashrec.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtcashrec.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcashrec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcashrec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtcashrec.Location = New System.Drawing.Point(237, 45)
        Me.txtcashrec.Name = "txtcashrec"
        Me.txtcashrec.ReadOnly = True
        Me.txtcashrec.Size = New System.Drawing.Size(70, 15)
        Me.txtcashrec.TabIndex = 174
        Me.txtcashrec.Text = "0"
        Me.txtcashrec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.Button8.Location = New System.Drawing.Point(227, 244)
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
        Me.Button7.Location = New System.Drawing.Point(314, 244)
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
        Me.Label15.Location = New System.Drawing.Point(53, 248)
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
        Me.txttotalamt.Location = New System.Drawing.Point(124, 246)
        Me.txttotalamt.Name = "txttotalamt"
        Me.txttotalamt.ReadOnly = True
        Me.txttotalamt.Size = New System.Drawing.Size(95, 19)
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
        'txtsamplerecamt
        '
        Me.txtsamplerecamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtsamplerecamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsamplerecamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtsamplerecamt.Location = New System.Drawing.Point(129, 45)
        Me.txtsamplerecamt.Name = "txtsamplerecamt"
        Me.txtsamplerecamt.ReadOnly = True
        Me.txtsamplerecamt.Size = New System.Drawing.Size(80, 19)
        Me.txtsamplerecamt.TabIndex = 3
        Me.txtsamplerecamt.Text = "0"
        Me.txtsamplerecamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'DataGridView1sample
        '
        Me.DataGridView1sample.AllowUserToAddRows = False
        Me.DataGridView1sample.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1sample.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1sample.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1sample.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29})
        Me.DataGridView1sample.Location = New System.Drawing.Point(484, 448)
        Me.DataGridView1sample.Name = "DataGridView1sample"
        Me.DataGridView1sample.RowHeadersVisible = False
        Me.DataGridView1sample.Size = New System.Drawing.Size(448, 171)
        Me.DataGridView1sample.TabIndex = 167
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "Test Group / Department Name"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 200
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "Total Cash Receive Amt"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 151
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "Cash Rec Reg Patient"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 141
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "Cash Rec UnReg Patient"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 151
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "No Of"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'Column1
        '
        Me.Column1.HeaderText = "Total Reg"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 241
        '
        'Column2
        '
        Me.Column2.HeaderText = "Sample Group"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 241
        '
        'userpaymentreport2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(1364, 624)
        Me.Controls.Add(Me.DataGridView1sample)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.DataGridView1all)
        Me.Controls.Add(Me.DataGridView2user)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.datagrideview1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.datetimepicker1estbooking)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "userpaymentreport2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "userpaymentreport2"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.datagrideview1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2user, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1all, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DataGridView1sample, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
