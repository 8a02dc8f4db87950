<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class gstr1allnew
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle97 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle98 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle99 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle100 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle101 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle102 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle103 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle104 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle105 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle106 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle107 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle108 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle109 As System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(gstr1allnew))
        DataGridViewCellStyle97 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle98 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle99 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle100 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle101 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle102 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle103 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle104 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle105 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle106 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle107 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle108 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle109 = New System.Windows.Forms.DataGridViewCellStyle
        Me.Button2 = New System.Windows.Forms.Button
        Me.datetogstr1 = New System.Windows.Forms.DateTimePicker
        Me.datefromgstr1 = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txt28 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txt18 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txt12 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txt5 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.lbloppdate = New System.Windows.Forms.Label
        Me.lblbillingon = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblpanno = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblemaiid = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.lblcityname = New System.Windows.Forms.Label
        Me.lblpincode = New System.Windows.Forms.Label
        Me.lblmobno = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.lblhqtarea = New System.Windows.Forms.Label
        Me.lbladd2 = New System.Windows.Forms.Label
        Me.lbladd1 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.lblstate = New System.Windows.Forms.Label
        Me.lblgstin = New System.Windows.Forms.Label
        Me.lbldlno = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.DataGridView1saleentry = New System.Windows.Forms.DataGridView
        Me.product78 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Batch78 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mrp78 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rate78 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Qty78 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Free78 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Disper78 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Disamt78 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tax78 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.amount78 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.exp78 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.manualcode78 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.netrate78 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.natamt78 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sch78 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.lblprintnamegst = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.lbldaterange = New System.Windows.Forms.Label
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DataGridView1saleentry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(994, 580)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 30)
        Me.Button2.TabIndex = 505
        Me.Button2.Text = "EXCEL"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'datetogstr1
        '
        Me.datetogstr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datetogstr1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetogstr1.Location = New System.Drawing.Point(59, 43)
        Me.datetogstr1.Name = "datetogstr1"
        Me.datetogstr1.Size = New System.Drawing.Size(131, 24)
        Me.datetogstr1.TabIndex = 503
        '
        'datefromgstr1
        '
        Me.datefromgstr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datefromgstr1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datefromgstr1.Location = New System.Drawing.Point(59, 16)
        Me.datefromgstr1.Name = "datefromgstr1"
        Me.datefromgstr1.Size = New System.Drawing.Size(131, 24)
        Me.datefromgstr1.TabIndex = 502
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Honeydew
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 20)
        Me.Label3.TabIndex = 504
        Me.Label3.Text = "From."
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column1, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column16, Me.Column17, Me.Column18, Me.Column20, Me.Column21})
        Me.DataGridView1.GridColor = System.Drawing.Color.Silver
        Me.DataGridView1.Location = New System.Drawing.Point(4, 77)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(1338, 417)
        Me.DataGridView1.TabIndex = 501
        '
        'Column2
        '
        Me.Column2.HeaderText = "NAME"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 200
        '
        'Column3
        '
        Me.Column3.HeaderText = "ADDRESS"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 200
        '
        'Column4
        '
        Me.Column4.HeaderText = "GSTIN"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "BILL NO"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        DataGridViewCellStyle69.Format = "dd/MM/yyyy"
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle69
        Me.Column6.HeaderText = "DATE"
        Me.Column6.Name = "Column6"
        '
        'Column7
        '
        Me.Column7.HeaderText = "AMOUNT"
        Me.Column7.Name = "Column7"
        '
        'Column1
        '
        Me.Column1.HeaderText = "CGST2.5"
        Me.Column1.Name = "Column1"
        '
        'Column8
        '
        Me.Column8.HeaderText = "SGST2.5"
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        Me.Column9.HeaderText = "AMOUNT"
        Me.Column9.Name = "Column9"
        '
        'Column10
        '
        Me.Column10.HeaderText = "CGST6"
        Me.Column10.Name = "Column10"
        '
        'Column11
        '
        Me.Column11.HeaderText = "SGST6"
        Me.Column11.Name = "Column11"
        '
        'Column12
        '
        Me.Column12.HeaderText = "AMOUNT"
        Me.Column12.Name = "Column12"
        '
        'Column13
        '
        Me.Column13.HeaderText = "CGST9"
        Me.Column13.Name = "Column13"
        '
        'Column14
        '
        Me.Column14.HeaderText = "SGST9"
        Me.Column14.Name = "Column14"
        '
        'Column15
        '
        Me.Column15.HeaderText = "AMOUNT"
        Me.Column15.Name = "Column15"
        '
        'Column16
        '
        Me.Column16.HeaderText = "CGST14"
        Me.Column16.Name = "Column16"
        '
        'Column17
        '
        Me.Column17.HeaderText = "SGST14"
        Me.Column17.Name = "Column17"
        '
        'Column18
        '
        Me.Column18.HeaderText = "T.AMOUNT"
        Me.Column18.Name = "Column18"
        '
        'Column20
        '
        Me.Column20.HeaderText = "TOT GST AMT"
        Me.Column20.Name = "Column20"
        '
        'Column21
        '
        Me.Column21.HeaderText = "TAXABLE AMT"
        Me.Column21.Name = "Column21"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(309, 39)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 30)
        Me.Button1.TabIndex = 500
        Me.Button1.Text = "SHOW"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Honeydew
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 20)
        Me.Label1.TabIndex = 506
        Me.Label1.Text = "To."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(1, 558)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 16)
        Me.Label6.TabIndex = 514
        Me.Label6.Text = "GST :"
        '
        'txt28
        '
        Me.txt28.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txt28.Location = New System.Drawing.Point(49, 556)
        Me.txt28.Name = "txt28"
        Me.txt28.ReadOnly = True
        Me.txt28.Size = New System.Drawing.Size(33, 20)
        Me.txt28.TabIndex = 513
        Me.txt28.Text = "28"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(-1, 538)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 16)
        Me.Label5.TabIndex = 512
        Me.Label5.Text = "GST :"
        '
        'txt18
        '
        Me.txt18.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txt18.Location = New System.Drawing.Point(49, 536)
        Me.txt18.Name = "txt18"
        Me.txt18.ReadOnly = True
        Me.txt18.Size = New System.Drawing.Size(33, 20)
        Me.txt18.TabIndex = 511
        Me.txt18.Text = "18"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 517)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 16)
        Me.Label4.TabIndex = 510
        Me.Label4.Text = "GST :"
        '
        'txt12
        '
        Me.txt12.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txt12.Location = New System.Drawing.Point(49, 516)
        Me.txt12.Name = "txt12"
        Me.txt12.ReadOnly = True
        Me.txt12.Size = New System.Drawing.Size(33, 20)
        Me.txt12.TabIndex = 509
        Me.txt12.Text = "12"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1, 497)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 16)
        Me.Label2.TabIndex = 508
        Me.Label2.Text = "GST :"
        '
        'txt5
        '
        Me.txt5.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txt5.Location = New System.Drawing.Point(49, 496)
        Me.txt5.Name = "txt5"
        Me.txt5.ReadOnly = True
        Me.txt5.Size = New System.Drawing.Size(33, 20)
        Me.txt5.TabIndex = 507
        Me.txt5.Text = "5"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(1105, 580)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(103, 30)
        Me.Button3.TabIndex = 515
        Me.Button3.Text = "Win &Print"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"JAN", "FEB", "MAR", "APR", "MAY", "JUN", "JUL", "AUG", "SEP", "OCT", "NOV", "DEC"})
        Me.ComboBox2.Location = New System.Drawing.Point(191, 41)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(118, 26)
        Me.ComboBox2.TabIndex = 545
        Me.ComboBox2.Text = "JUL"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(192, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(115, 20)
        Me.Label10.TabIndex = 544
        Me.Label10.Text = "Select Month"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Red
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(1169, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(134, 20)
        Me.Label8.TabIndex = 546
        Me.Label8.Text = "Check Gstin No"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(1207, 580)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(136, 30)
        Me.Button4.TabIndex = 547
        Me.Button4.Text = "Win Customize Print"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(261, 84)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1081, 235)
        Me.PictureBox1.TabIndex = 586
        Me.PictureBox1.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(1168, 46)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(175, 20)
        Me.CheckBox1.TabIndex = 585
        Me.CheckBox1.Text = "View RPT Setting ......"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(430, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(166, 30)
        Me.Button5.TabIndex = 587
        Me.Button5.Text = "Reg Only Show + GST"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(433, 172)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(241, 206)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 588
        Me.PictureBox2.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Gray
        Me.GroupBox4.Controls.Add(Me.lbloppdate)
        Me.GroupBox4.Controls.Add(Me.lblbillingon)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.lblpanno)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.lblemaiid)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.lblcityname)
        Me.GroupBox4.Controls.Add(Me.lblpincode)
        Me.GroupBox4.Controls.Add(Me.lblmobno)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.lblhqtarea)
        Me.GroupBox4.Controls.Add(Me.lbladd2)
        Me.GroupBox4.Controls.Add(Me.lbladd1)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.Label50)
        Me.GroupBox4.Controls.Add(Me.lblstate)
        Me.GroupBox4.Controls.Add(Me.lblgstin)
        Me.GroupBox4.Controls.Add(Me.lbldlno)
        Me.GroupBox4.Controls.Add(Me.Label51)
        Me.GroupBox4.Controls.Add(Me.Label52)
        Me.GroupBox4.Controls.Add(Me.Label53)
        Me.GroupBox4.Controls.Add(Me.Label54)
        Me.GroupBox4.Controls.Add(Me.Label55)
        Me.GroupBox4.Controls.Add(Me.Label56)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.Location = New System.Drawing.Point(83, 497)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1259, 80)
        Me.GroupBox4.TabIndex = 589
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Account Name Basic Info"
        '
        'lbloppdate
        '
        Me.lbloppdate.AutoSize = True
        Me.lbloppdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbloppdate.ForeColor = System.Drawing.Color.White
        Me.lbloppdate.Location = New System.Drawing.Point(1009, 61)
        Me.lbloppdate.Name = "lbloppdate"
        Me.lbloppdate.Size = New System.Drawing.Size(12, 16)
        Me.lbloppdate.TabIndex = 593
        Me.lbloppdate.Text = "-"
        '
        'lblbillingon
        '
        Me.lblbillingon.AutoSize = True
        Me.lblbillingon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbillingon.ForeColor = System.Drawing.Color.White
        Me.lblbillingon.Location = New System.Drawing.Point(804, 60)
        Me.lblbillingon.Name = "lblbillingon"
        Me.lblbillingon.Size = New System.Drawing.Size(12, 16)
        Me.lblbillingon.TabIndex = 42
        Me.lblbillingon.Text = "-"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(992, 61)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(11, 16)
        Me.Label11.TabIndex = 592
        Me.Label11.Text = ":"
        '
        'lblpanno
        '
        Me.lblpanno.AutoSize = True
        Me.lblpanno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpanno.ForeColor = System.Drawing.Color.White
        Me.lblpanno.Location = New System.Drawing.Point(804, 40)
        Me.lblpanno.Name = "lblpanno"
        Me.lblpanno.Size = New System.Drawing.Size(12, 16)
        Me.lblpanno.TabIndex = 41
        Me.lblpanno.Text = "-"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(900, 60)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(91, 16)
        Me.Label12.TabIndex = 591
        Me.Label12.Text = "Opening Date"
        '
        'lblemaiid
        '
        Me.lblemaiid.AutoSize = True
        Me.lblemaiid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblemaiid.ForeColor = System.Drawing.Color.White
        Me.lblemaiid.Location = New System.Drawing.Point(804, 17)
        Me.lblemaiid.Name = "lblemaiid"
        Me.lblemaiid.Size = New System.Drawing.Size(12, 16)
        Me.lblemaiid.TabIndex = 40
        Me.lblemaiid.Text = "-"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(791, 60)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(11, 16)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = ":"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(791, 38)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(11, 16)
        Me.Label18.TabIndex = 38
        Me.Label18.Text = ":"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(791, 17)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(11, 16)
        Me.Label28.TabIndex = 37
        Me.Label28.Text = ":"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(723, 60)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(64, 16)
        Me.Label29.TabIndex = 36
        Me.Label29.Text = "Billing On"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(723, 38)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(53, 16)
        Me.Label30.TabIndex = 35
        Me.Label30.Text = "Pan No"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(723, 17)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(56, 16)
        Me.Label31.TabIndex = 34
        Me.Label31.Text = "Email Id"
        '
        'lblcityname
        '
        Me.lblcityname.AutoSize = True
        Me.lblcityname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcityname.ForeColor = System.Drawing.Color.White
        Me.lblcityname.Location = New System.Drawing.Point(603, 58)
        Me.lblcityname.Name = "lblcityname"
        Me.lblcityname.Size = New System.Drawing.Size(12, 16)
        Me.lblcityname.TabIndex = 33
        Me.lblcityname.Text = "-"
        '
        'lblpincode
        '
        Me.lblpincode.AutoSize = True
        Me.lblpincode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpincode.ForeColor = System.Drawing.Color.White
        Me.lblpincode.Location = New System.Drawing.Point(603, 38)
        Me.lblpincode.Name = "lblpincode"
        Me.lblpincode.Size = New System.Drawing.Size(12, 16)
        Me.lblpincode.TabIndex = 32
        Me.lblpincode.Text = "-"
        '
        'lblmobno
        '
        Me.lblmobno.AutoSize = True
        Me.lblmobno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmobno.ForeColor = System.Drawing.Color.White
        Me.lblmobno.Location = New System.Drawing.Point(603, 15)
        Me.lblmobno.Name = "lblmobno"
        Me.lblmobno.Size = New System.Drawing.Size(12, 16)
        Me.lblmobno.TabIndex = 31
        Me.lblmobno.Text = "-"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(590, 58)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(11, 16)
        Me.Label34.TabIndex = 30
        Me.Label34.Text = ":"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(590, 36)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(11, 16)
        Me.Label35.TabIndex = 29
        Me.Label35.Text = ":"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(590, 15)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(11, 16)
        Me.Label36.TabIndex = 28
        Me.Label36.Text = ":"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(522, 58)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(70, 16)
        Me.Label37.TabIndex = 27
        Me.Label37.Text = "City Name"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(522, 36)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(61, 16)
        Me.Label38.TabIndex = 26
        Me.Label38.Text = "Pin code"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(522, 15)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(53, 16)
        Me.Label39.TabIndex = 25
        Me.Label39.Text = "Mob no"
        '
        'lblhqtarea
        '
        Me.lblhqtarea.AutoSize = True
        Me.lblhqtarea.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblhqtarea.ForeColor = System.Drawing.Color.White
        Me.lblhqtarea.Location = New System.Drawing.Point(304, 58)
        Me.lblhqtarea.Name = "lblhqtarea"
        Me.lblhqtarea.Size = New System.Drawing.Size(12, 16)
        Me.lblhqtarea.TabIndex = 24
        Me.lblhqtarea.Text = "-"
        '
        'lbladd2
        '
        Me.lbladd2.AutoSize = True
        Me.lbladd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladd2.ForeColor = System.Drawing.Color.White
        Me.lbladd2.Location = New System.Drawing.Point(304, 38)
        Me.lbladd2.Name = "lbladd2"
        Me.lbladd2.Size = New System.Drawing.Size(12, 16)
        Me.lbladd2.TabIndex = 23
        Me.lbladd2.Text = "-"
        '
        'lbladd1
        '
        Me.lbladd1.AutoSize = True
        Me.lbladd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladd1.ForeColor = System.Drawing.Color.White
        Me.lbladd1.Location = New System.Drawing.Point(304, 15)
        Me.lbladd1.Name = "lbladd1"
        Me.lbladd1.Size = New System.Drawing.Size(12, 16)
        Me.lbladd1.TabIndex = 22
        Me.lbladd1.Text = "-"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(291, 58)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(11, 16)
        Me.Label45.TabIndex = 21
        Me.Label45.Text = ":"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(291, 36)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(11, 16)
        Me.Label46.TabIndex = 20
        Me.Label46.Text = ":"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(291, 15)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(11, 16)
        Me.Label47.TabIndex = 19
        Me.Label47.Text = ":"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(223, 58)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(62, 16)
        Me.Label48.TabIndex = 18
        Me.Label48.Text = "Hqt/Area"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(223, 36)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(66, 16)
        Me.Label49.TabIndex = 17
        Me.Label49.Text = "Address2"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(223, 15)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(70, 16)
        Me.Label50.TabIndex = 16
        Me.Label50.Text = "Address-1"
        '
        'lblstate
        '
        Me.lblstate.AutoSize = True
        Me.lblstate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblstate.ForeColor = System.Drawing.Color.White
        Me.lblstate.Location = New System.Drawing.Point(87, 60)
        Me.lblstate.Name = "lblstate"
        Me.lblstate.Size = New System.Drawing.Size(12, 16)
        Me.lblstate.TabIndex = 15
        Me.lblstate.Text = "-"
        '
        'lblgstin
        '
        Me.lblgstin.AutoSize = True
        Me.lblgstin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgstin.ForeColor = System.Drawing.Color.White
        Me.lblgstin.Location = New System.Drawing.Point(87, 40)
        Me.lblgstin.Name = "lblgstin"
        Me.lblgstin.Size = New System.Drawing.Size(12, 16)
        Me.lblgstin.TabIndex = 14
        Me.lblgstin.Text = "-"
        '
        'lbldlno
        '
        Me.lbldlno.AutoSize = True
        Me.lbldlno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldlno.ForeColor = System.Drawing.Color.White
        Me.lbldlno.Location = New System.Drawing.Point(87, 17)
        Me.lbldlno.Name = "lbldlno"
        Me.lbldlno.Size = New System.Drawing.Size(12, 16)
        Me.lbldlno.TabIndex = 13
        Me.lbldlno.Text = "-"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(74, 60)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(11, 16)
        Me.Label51.TabIndex = 12
        Me.Label51.Text = ":"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(74, 38)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(11, 16)
        Me.Label52.TabIndex = 11
        Me.Label52.Text = ":"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(74, 17)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(11, 16)
        Me.Label53.TabIndex = 10
        Me.Label53.Text = ":"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(6, 60)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(39, 16)
        Me.Label54.TabIndex = 9
        Me.Label54.Text = "State"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(6, 38)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(38, 16)
        Me.Label55.TabIndex = 8
        Me.Label55.Text = "Gstin"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(6, 17)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(51, 16)
        Me.Label56.TabIndex = 7
        Me.Label56.Text = "D.L NO"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(85, 585)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(561, 16)
        Me.Label7.TabIndex = 590
        Me.Label7.Text = "Enter -> Select Row For Excel Export , F3 -> Bill Item Details ,F4 -> Open Bill, " & _
            "Shift -> A/c Details"
        '
        'DataGridView1saleentry
        '
        Me.DataGridView1saleentry.AllowUserToAddRows = False
        Me.DataGridView1saleentry.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView1saleentry.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1saleentry.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1saleentry.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.product78, Me.Batch78, Me.mrp78, Me.Rate78, Me.Qty78, Me.Free78, Me.Disper78, Me.Disamt78, Me.tax78, Me.amount78, Me.exp78, Me.manualcode78, Me.DataGridViewTextBoxColumn1, Me.netrate78, Me.natamt78, Me.Sch78, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.Column19, Me.DataGridViewTextBoxColumn4})
        Me.DataGridView1saleentry.Location = New System.Drawing.Point(2, 610)
        Me.DataGridView1saleentry.Name = "DataGridView1saleentry"
        Me.DataGridView1saleentry.ReadOnly = True
        Me.DataGridView1saleentry.RowHeadersVisible = False
        Me.DataGridView1saleentry.Size = New System.Drawing.Size(1338, 130)
        Me.DataGridView1saleentry.TabIndex = 591
        '
        'product78
        '
        DataGridViewCellStyle97.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.product78.DefaultCellStyle = DataGridViewCellStyle97
        Me.product78.Frozen = True
        Me.product78.HeaderText = "Product Name"
        Me.product78.Name = "product78"
        Me.product78.ReadOnly = True
        Me.product78.Width = 210
        '
        'Batch78
        '
        DataGridViewCellStyle98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Batch78.DefaultCellStyle = DataGridViewCellStyle98
        Me.Batch78.HeaderText = "Batch/Code"
        Me.Batch78.Name = "Batch78"
        Me.Batch78.ReadOnly = True
        Me.Batch78.Width = 120
        '
        'mrp78
        '
        DataGridViewCellStyle99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mrp78.DefaultCellStyle = DataGridViewCellStyle99
        Me.mrp78.HeaderText = "Mrp"
        Me.mrp78.Name = "mrp78"
        Me.mrp78.ReadOnly = True
        Me.mrp78.Width = 75
        '
        'Rate78
        '
        DataGridViewCellStyle100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rate78.DefaultCellStyle = DataGridViewCellStyle100
        Me.Rate78.HeaderText = "Rate"
        Me.Rate78.Name = "Rate78"
        Me.Rate78.ReadOnly = True
        Me.Rate78.Width = 75
        '
        'Qty78
        '
        DataGridViewCellStyle101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qty78.DefaultCellStyle = DataGridViewCellStyle101
        Me.Qty78.HeaderText = "Qty"
        Me.Qty78.Name = "Qty78"
        Me.Qty78.ReadOnly = True
        Me.Qty78.Width = 60
        '
        'Free78
        '
        DataGridViewCellStyle102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Free78.DefaultCellStyle = DataGridViewCellStyle102
        Me.Free78.HeaderText = "Free"
        Me.Free78.Name = "Free78"
        Me.Free78.ReadOnly = True
        Me.Free78.Width = 60
        '
        'Disper78
        '
        DataGridViewCellStyle103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Disper78.DefaultCellStyle = DataGridViewCellStyle103
        Me.Disper78.HeaderText = "Dis%"
        Me.Disper78.Name = "Disper78"
        Me.Disper78.ReadOnly = True
        Me.Disper78.Width = 60
        '
        'Disamt78
        '
        DataGridViewCellStyle104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Disamt78.DefaultCellStyle = DataGridViewCellStyle104
        Me.Disamt78.HeaderText = "Dis.%"
        Me.Disamt78.Name = "Disamt78"
        Me.Disamt78.ReadOnly = True
        Me.Disamt78.Width = 70
        '
        'tax78
        '
        DataGridViewCellStyle105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tax78.DefaultCellStyle = DataGridViewCellStyle105
        Me.tax78.HeaderText = "Tax%"
        Me.tax78.Name = "tax78"
        Me.tax78.ReadOnly = True
        Me.tax78.Width = 88
        '
        'amount78
        '
        DataGridViewCellStyle106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.amount78.DefaultCellStyle = DataGridViewCellStyle106
        Me.amount78.HeaderText = "Amount"
        Me.amount78.Name = "amount78"
        Me.amount78.ReadOnly = True
        Me.amount78.Width = 98
        '
        'exp78
        '
        DataGridViewCellStyle107.Format = "MM/yyyy"
        DataGridViewCellStyle107.NullValue = Nothing
        Me.exp78.DefaultCellStyle = DataGridViewCellStyle107
        Me.exp78.HeaderText = "Date"
        Me.exp78.Name = "exp78"
        Me.exp78.ReadOnly = True
        '
        'manualcode78
        '
        DataGridViewCellStyle108.NullValue = "NA"
        Me.manualcode78.DefaultCellStyle = DataGridViewCellStyle108
        Me.manualcode78.HeaderText = "m. code"
        Me.manualcode78.Name = "manualcode78"
        Me.manualcode78.ReadOnly = True
        Me.manualcode78.Width = 150
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Godown"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'netrate78
        '
        Me.netrate78.HeaderText = "Net Rate"
        Me.netrate78.Name = "netrate78"
        Me.netrate78.ReadOnly = True
        Me.netrate78.Width = 120
        '
        'natamt78
        '
        DataGridViewCellStyle109.Format = "N2"
        DataGridViewCellStyle109.NullValue = "0"
        Me.natamt78.DefaultCellStyle = DataGridViewCellStyle109
        Me.natamt78.HeaderText = "Net Amt"
        Me.natamt78.Name = "natamt78"
        Me.natamt78.ReadOnly = True
        Me.natamt78.Width = 120
        '
        'Sch78
        '
        Me.Sch78.HeaderText = "Scheme"
        Me.Sch78.Name = "Sch78"
        Me.Sch78.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Actrate"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Dis Amt"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'Column19
        '
        Me.Column19.HeaderText = "Tax Amt"
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "inv no"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(429, 37)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(167, 30)
        Me.Button6.TabIndex = 592
        Me.Button6.Text = "Reg Only Show + 0% GST"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(596, 33)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(186, 30)
        Me.Button7.TabIndex = 593
        Me.Button7.Text = "Reg And Unreg ( Retai Pharama )"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(809, 36)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(353, 30)
        Me.Button8.TabIndex = 594
        Me.Button8.Text = "Reg And Unreg (  Whosale And All Trade )"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(597, 3)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(186, 30)
        Me.Button9.TabIndex = 595
        Me.Button9.Text = "Nill Reg And Unreg ( Retai Pharama )"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(986, 5)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(178, 30)
        Me.Button10.TabIndex = 596
        Me.Button10.Text = "Unreg (  Whosale And All Trade )"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'lblprintnamegst
        '
        Me.lblprintnamegst.AutoSize = True
        Me.lblprintnamegst.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblprintnamegst.Location = New System.Drawing.Point(772, 585)
        Me.lblprintnamegst.Name = "lblprintnamegst"
        Me.lblprintnamegst.Size = New System.Drawing.Size(31, 15)
        Me.lblprintnamegst.TabIndex = 597
        Me.lblprintnamegst.Text = "......"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(809, 5)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(178, 30)
        Me.Button11.TabIndex = 598
        Me.Button11.Text = "Reg (  Whosale And All Trade )"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'lbldaterange
        '
        Me.lbldaterange.AutoSize = True
        Me.lbldaterange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldaterange.Location = New System.Drawing.Point(5, 586)
        Me.lbldaterange.Name = "lbldaterange"
        Me.lbldaterange.Size = New System.Drawing.Size(15, 13)
        Me.lbldaterange.TabIndex = 599
        Me.lbldaterange.Text = ".."
        '
        'gstr1allnew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1370, 749)
        Me.Controls.Add(Me.lbldaterange)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.lblprintnamegst)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.DataGridView1saleentry)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txt28)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt18)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt12)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.datetogstr1)
        Me.Controls.Add(Me.datefromgstr1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "gstr1allnew"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "gstr1allnew"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.DataGridView1saleentry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
