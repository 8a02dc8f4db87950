Partial Class barcodesetdynemic
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(barcodesetdynemic))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtbarcodenoitem = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.DataGridView2account = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewButtonColumn
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.cmbproductshow = New System.Windows.Forms.TextBox
        Me.txtcurrentqty = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtsalerate = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtdisper = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.txtsize = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtmrp = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtprintqty = New System.Windows.Forms.TextBox
        Me.lblsize = New System.Windows.Forms.Label
        Me.lblmrp = New System.Windows.Forms.Label
        Me.lblbcode = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtsalerate2ndside = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtbarcodeno2ndside = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtbarcode2nd = New System.Windows.Forms.TextBox
        Me.txtsize2nd = New System.Windows.Forms.TextBox
        Me.txtmrp2nd = New System.Windows.Forms.TextBox
        Me.txtproduct2nd = New System.Windows.Forms.TextBox
        Me.txtcomoany2nd = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtsalerate1stside = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtbarcodenoleft1stside = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtbarcodeleft = New System.Windows.Forms.TextBox
        Me.txtsizeleft = New System.Windows.Forms.TextBox
        Me.txtmrpleft = New System.Windows.Forms.TextBox
        Me.txtproductleft = New System.Windows.Forms.TextBox
        Me.txtcompanyleft = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtproductheaderrside = New System.Windows.Forms.TextBox
        Me.txtcomapnyheaderrside = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtsalerateup = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtbarcodeno = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtbarcodeup = New System.Windows.Forms.TextBox
        Me.txtsizeup = New System.Windows.Forms.TextBox
        Me.txtmrpup = New System.Windows.Forms.TextBox
        Me.txtproductnameup = New System.Windows.Forms.TextBox
        Me.txtcompanyup = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtsalerateonoff = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtbarcodenoonoff = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtbarcodepnoff = New System.Windows.Forms.TextBox
        Me.txtsizeonoff = New System.Windows.Forms.TextBox
        Me.txtmrponoff = New System.Windows.Forms.TextBox
        Me.txtproductonoff = New System.Windows.Forms.TextBox
        Me.txtcompanyonoff = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.txtcompanyprintname = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.txtsaleratename = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtmrpname = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.txtsaleratesize = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtmrpsize = New System.Windows.Forms.TextBox
        Me.txtproductsize = New System.Windows.Forms.TextBox
        Me.txtcompanysize = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.cmbbarcodetagsizedefult = New System.Windows.Forms.ComboBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView2account, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtbarcodenoitem)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.DataGridView2account)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.GroupBox8)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.cmbproductshow)
        Me.Panel1.Controls.Add(Me.txtcurrentqty)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.DataGridView1)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.txtsalerate)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.txtdisper)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.txtsize)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtmrp)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtprintqty)
        Me.Panel1.Controls.Add(Me.lblsize)
        Me.Panel1.Controls.Add(Me.lblmrp)
        Me.Panel1.Controls.Add(Me.lblbcode)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(1, 44)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1082, 242)
        Me.Panel1.TabIndex = 45
        '
        'txtbarcodenoitem
        '
        Me.txtbarcodenoitem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbarcodenoitem.Location = New System.Drawing.Point(749, 141)
        Me.txtbarcodenoitem.Name = "txtbarcodenoitem"
        Me.txtbarcodenoitem.Size = New System.Drawing.Size(87, 22)
        Me.txtbarcodenoitem.TabIndex = 1683
        Me.txtbarcodenoitem.Text = "0"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(656, 141)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(89, 20)
        Me.Label53.TabIndex = 1682
        Me.Label53.Text = "Bar Code."
        '
        'DataGridView2account
        '
        Me.DataGridView2account.AllowUserToAddRows = False
        Me.DataGridView2account.BackgroundColor = System.Drawing.Color.MediumAquamarine
        Me.DataGridView2account.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2account.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column5, Me.Column4})
        Me.DataGridView2account.GridColor = System.Drawing.Color.Teal
        Me.DataGridView2account.Location = New System.Drawing.Point(0, 72)
        Me.DataGridView2account.Name = "DataGridView2account"
        Me.DataGridView2account.ReadOnly = True
        Me.DataGridView2account.Size = New System.Drawing.Size(500, 116)
        Me.DataGridView2account.TabIndex = 1681
        '
        'Column1
        '
        Me.Column1.HeaderText = "Size"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 70
        '
        'Column2
        '
        Me.Column2.HeaderText = "Mrp"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 70
        '
        'Column3
        '
        Me.Column3.HeaderText = "Sale rate"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column5
        '
        Me.Column5.HeaderText = "Barcode No"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.HeaderText = "Click to"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(846, 115)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(231, 24)
        Me.CheckBox1.TabIndex = 88
        Me.CheckBox1.Text = "Check To Show Batch No"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label52)
        Me.GroupBox8.Location = New System.Drawing.Point(846, 146)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(230, 34)
        Me.GroupBox8.TabIndex = 87
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "---"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(5, 9)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(130, 18)
        Me.Label52.TabIndex = 89
        Me.Label52.Text = "Select Batch No"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(938, 41)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(134, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 86
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'cmbproductshow
        '
        Me.cmbproductshow.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbproductshow.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cmbproductshow.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbproductshow.Location = New System.Drawing.Point(156, 7)
        Me.cmbproductshow.Name = "cmbproductshow"
        Me.cmbproductshow.ReadOnly = True
        Me.cmbproductshow.Size = New System.Drawing.Size(447, 24)
        Me.cmbproductshow.TabIndex = 85
        '
        'txtcurrentqty
        '
        Me.txtcurrentqty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcurrentqty.Location = New System.Drawing.Point(749, 3)
        Me.txtcurrentqty.Name = "txtcurrentqty"
        Me.txtcurrentqty.Size = New System.Drawing.Size(87, 22)
        Me.txtcurrentqty.TabIndex = 84
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(2, 41)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(151, 24)
        Me.Label43.TabIndex = 83
        Me.Label43.Text = "Enter Print Qty."
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Fuchsia
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DataGridView1.Location = New System.Drawing.Point(1, 189)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1080, 50)
        Me.DataGridView1.TabIndex = 71
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(749, 118)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(87, 22)
        Me.TextBox2.TabIndex = 70
        Me.TextBox2.Text = "0"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(676, 118)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(61, 20)
        Me.Label31.TabIndex = 69
        Me.Label31.Text = "Net Rt"
        '
        'txtsalerate
        '
        Me.txtsalerate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsalerate.Location = New System.Drawing.Point(749, 95)
        Me.txtsalerate.Name = "txtsalerate"
        Me.txtsalerate.Size = New System.Drawing.Size(87, 22)
        Me.txtsalerate.TabIndex = 27
        Me.txtsalerate.Text = "0"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(658, 96)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(89, 20)
        Me.Label29.TabIndex = 26
        Me.Label29.Text = "Sale Rate"
        '
        'txtdisper
        '
        Me.txtdisper.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdisper.Location = New System.Drawing.Point(749, 72)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.Size = New System.Drawing.Size(87, 22)
        Me.txtdisper.TabIndex = 25
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(690, 73)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(56, 18)
        Me.Label28.TabIndex = 24
        Me.Label28.Text = "Disc%"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(975, 91)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 13)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "                       "
        Me.Label6.Visible = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Silver
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button7.Location = New System.Drawing.Point(317, 35)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(286, 37)
        Me.Button7.TabIndex = 2
        Me.Button7.Text = "Print Barcode"
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button7.Visible = False
        '
        'txtsize
        '
        Me.txtsize.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsize.Location = New System.Drawing.Point(749, 49)
        Me.txtsize.Name = "txtsize"
        Me.txtsize.Size = New System.Drawing.Size(87, 22)
        Me.txtsize.TabIndex = 22
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(640, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(107, 18)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Batch & Expiry"
        '
        'txtmrp
        '
        Me.txtmrp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmrp.Location = New System.Drawing.Point(749, 26)
        Me.txtmrp.Name = "txtmrp"
        Me.txtmrp.Size = New System.Drawing.Size(87, 22)
        Me.txtmrp.TabIndex = 20
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(708, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 18)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Mrp"
        '
        'txtprintqty
        '
        Me.txtprintqty.BackColor = System.Drawing.Color.White
        Me.txtprintqty.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprintqty.Location = New System.Drawing.Point(156, 39)
        Me.txtprintqty.Name = "txtprintqty"
        Me.txtprintqty.Size = New System.Drawing.Size(155, 29)
        Me.txtprintqty.TabIndex = 1
        Me.txtprintqty.Text = "1"
        '
        'lblsize
        '
        Me.lblsize.AutoSize = True
        Me.lblsize.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsize.Location = New System.Drawing.Point(899, 20)
        Me.lblsize.Name = "lblsize"
        Me.lblsize.Size = New System.Drawing.Size(15, 13)
        Me.lblsize.TabIndex = 16
        Me.lblsize.Text = "0"
        Me.lblsize.Visible = False
        '
        'lblmrp
        '
        Me.lblmrp.AutoSize = True
        Me.lblmrp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmrp.Location = New System.Drawing.Point(837, 13)
        Me.lblmrp.Name = "lblmrp"
        Me.lblmrp.Size = New System.Drawing.Size(15, 13)
        Me.lblmrp.TabIndex = 15
        Me.lblmrp.Text = "0"
        Me.lblmrp.Visible = False
        '
        'lblbcode
        '
        Me.lblbcode.AutoSize = True
        Me.lblbcode.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbcode.Location = New System.Drawing.Point(882, 86)
        Me.lblbcode.Name = "lblbcode"
        Me.lblbcode.Size = New System.Drawing.Size(15, 13)
        Me.lblbcode.TabIndex = 14
        Me.lblbcode.Text = "0"
        Me.lblbcode.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(938, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(134, 21)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(645, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 18)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Current Qty."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(146, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Select Product"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(14, 542)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(927, 35)
        Me.Button4.TabIndex = 81
        Me.Button4.Text = "Save Bar Code Setting"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Silver
        Me.GroupBox2.Controls.Add(Me.txtsalerate2ndside)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.txtbarcodeno2ndside)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.txtbarcode2nd)
        Me.GroupBox2.Controls.Add(Me.txtsize2nd)
        Me.GroupBox2.Controls.Add(Me.txtmrp2nd)
        Me.GroupBox2.Controls.Add(Me.txtproduct2nd)
        Me.GroupBox2.Controls.Add(Me.txtcomoany2nd)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Location = New System.Drawing.Point(202, 362)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(194, 178)
        Me.GroupBox2.TabIndex = 80
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "2ND LABEL LEFT SPACE:"
        '
        'txtsalerate2ndside
        '
        Me.txtsalerate2ndside.Location = New System.Drawing.Point(132, 145)
        Me.txtsalerate2ndside.Name = "txtsalerate2ndside"
        Me.txtsalerate2ndside.Size = New System.Drawing.Size(43, 20)
        Me.txtsalerate2ndside.TabIndex = 67
        Me.txtsalerate2ndside.Text = "158"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(10, 146)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(94, 20)
        Me.Label33.TabIndex = 67
        Me.Label33.Text = "Sale Rate:"
        '
        'txtbarcodeno2ndside
        '
        Me.txtbarcodeno2ndside.Location = New System.Drawing.Point(132, 124)
        Me.txtbarcodeno2ndside.Name = "txtbarcodeno2ndside"
        Me.txtbarcodeno2ndside.Size = New System.Drawing.Size(43, 20)
        Me.txtbarcodeno2ndside.TabIndex = 66
        Me.txtbarcodeno2ndside.Text = "200"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(10, 124)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(116, 20)
        Me.Label26.TabIndex = 65
        Me.Label26.Text = "Bar Code No:"
        '
        'txtbarcode2nd
        '
        Me.txtbarcode2nd.Location = New System.Drawing.Point(132, 102)
        Me.txtbarcode2nd.Name = "txtbarcode2nd"
        Me.txtbarcode2nd.Size = New System.Drawing.Size(43, 20)
        Me.txtbarcode2nd.TabIndex = 62
        Me.txtbarcode2nd.Text = "148"
        '
        'txtsize2nd
        '
        Me.txtsize2nd.Location = New System.Drawing.Point(132, 82)
        Me.txtsize2nd.Name = "txtsize2nd"
        Me.txtsize2nd.Size = New System.Drawing.Size(43, 20)
        Me.txtsize2nd.TabIndex = 61
        Me.txtsize2nd.Text = "158"
        '
        'txtmrp2nd
        '
        Me.txtmrp2nd.Location = New System.Drawing.Point(132, 63)
        Me.txtmrp2nd.Name = "txtmrp2nd"
        Me.txtmrp2nd.Size = New System.Drawing.Size(43, 20)
        Me.txtmrp2nd.TabIndex = 60
        Me.txtmrp2nd.Text = "158"
        '
        'txtproduct2nd
        '
        Me.txtproduct2nd.Location = New System.Drawing.Point(132, 43)
        Me.txtproduct2nd.Name = "txtproduct2nd"
        Me.txtproduct2nd.Size = New System.Drawing.Size(43, 20)
        Me.txtproduct2nd.TabIndex = 59
        Me.txtproduct2nd.Text = "158"
        '
        'txtcomoany2nd
        '
        Me.txtcomoany2nd.Location = New System.Drawing.Point(132, 22)
        Me.txtcomoany2nd.Name = "txtcomoany2nd"
        Me.txtcomoany2nd.Size = New System.Drawing.Size(43, 20)
        Me.txtcomoany2nd.TabIndex = 54
        Me.txtcomoany2nd.Text = "158"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(10, 102)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(89, 20)
        Me.Label19.TabIndex = 58
        Me.Label19.Text = "Bar Code:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(10, 81)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(44, 20)
        Me.Label20.TabIndex = 57
        Me.Label20.Text = "Size"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(10, 61)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(44, 20)
        Me.Label21.TabIndex = 56
        Me.Label21.Text = "Mrp:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(9, 40)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(126, 20)
        Me.Label22.TabIndex = 55
        Me.Label22.Text = "product Name:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(6, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(88, 20)
        Me.Label23.TabIndex = 54
        Me.Label23.Text = "Company:"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.txtsalerate1stside)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.txtbarcodenoleft1stside)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.txtbarcodeleft)
        Me.GroupBox1.Controls.Add(Me.txtsizeleft)
        Me.GroupBox1.Controls.Add(Me.txtmrpleft)
        Me.GroupBox1.Controls.Add(Me.txtproductleft)
        Me.GroupBox1.Controls.Add(Me.txtcompanyleft)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 362)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(186, 178)
        Me.GroupBox1.TabIndex = 79
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1 ST LABEL LEFT SPACE:"
        '
        'txtsalerate1stside
        '
        Me.txtsalerate1stside.Location = New System.Drawing.Point(132, 144)
        Me.txtsalerate1stside.Name = "txtsalerate1stside"
        Me.txtsalerate1stside.Size = New System.Drawing.Size(43, 20)
        Me.txtsalerate1stside.TabIndex = 66
        Me.txtsalerate1stside.Text = "8"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(10, 144)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(94, 20)
        Me.Label32.TabIndex = 65
        Me.Label32.Text = "Sale Rate:"
        '
        'txtbarcodenoleft1stside
        '
        Me.txtbarcodenoleft1stside.Location = New System.Drawing.Point(132, 123)
        Me.txtbarcodenoleft1stside.Name = "txtbarcodenoleft1stside"
        Me.txtbarcodenoleft1stside.Size = New System.Drawing.Size(43, 20)
        Me.txtbarcodenoleft1stside.TabIndex = 64
        Me.txtbarcodenoleft1stside.Text = "56"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(10, 123)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(116, 20)
        Me.Label25.TabIndex = 63
        Me.Label25.Text = "Bar Code No:"
        '
        'txtbarcodeleft
        '
        Me.txtbarcodeleft.Location = New System.Drawing.Point(132, 102)
        Me.txtbarcodeleft.Name = "txtbarcodeleft"
        Me.txtbarcodeleft.Size = New System.Drawing.Size(43, 20)
        Me.txtbarcodeleft.TabIndex = 62
        Me.txtbarcodeleft.Text = "1"
        '
        'txtsizeleft
        '
        Me.txtsizeleft.Location = New System.Drawing.Point(132, 82)
        Me.txtsizeleft.Name = "txtsizeleft"
        Me.txtsizeleft.Size = New System.Drawing.Size(43, 20)
        Me.txtsizeleft.TabIndex = 61
        Me.txtsizeleft.Text = "8"
        '
        'txtmrpleft
        '
        Me.txtmrpleft.Location = New System.Drawing.Point(132, 63)
        Me.txtmrpleft.Name = "txtmrpleft"
        Me.txtmrpleft.Size = New System.Drawing.Size(43, 20)
        Me.txtmrpleft.TabIndex = 60
        Me.txtmrpleft.Text = "8"
        '
        'txtproductleft
        '
        Me.txtproductleft.Location = New System.Drawing.Point(132, 43)
        Me.txtproductleft.Name = "txtproductleft"
        Me.txtproductleft.Size = New System.Drawing.Size(43, 20)
        Me.txtproductleft.TabIndex = 59
        Me.txtproductleft.Text = "8"
        '
        'txtcompanyleft
        '
        Me.txtcompanyleft.Location = New System.Drawing.Point(132, 22)
        Me.txtcompanyleft.Name = "txtcompanyleft"
        Me.txtcompanyleft.Size = New System.Drawing.Size(43, 20)
        Me.txtcompanyleft.TabIndex = 54
        Me.txtcompanyleft.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(10, 102)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(89, 20)
        Me.Label14.TabIndex = 58
        Me.Label14.Text = "Bar Code:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(10, 81)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(49, 20)
        Me.Label13.TabIndex = 57
        Me.Label13.Text = "Size:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(10, 61)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 20)
        Me.Label12.TabIndex = 56
        Me.Label12.Text = "Mrp:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(9, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(126, 20)
        Me.Label11.TabIndex = 55
        Me.Label11.Text = "product Name:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 20)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "Company:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(283, 340)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(277, 16)
        Me.Label10.TabIndex = 78
        Me.Label10.Text = "Product Header Printing Size Number  :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(598, 339)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(283, 16)
        Me.Label9.TabIndex = 77
        Me.Label9.Text = "Company Header Printing  size Number:"
        '
        'txtproductheaderrside
        '
        Me.txtproductheaderrside.Location = New System.Drawing.Point(560, 339)
        Me.txtproductheaderrside.Name = "txtproductheaderrside"
        Me.txtproductheaderrside.Size = New System.Drawing.Size(31, 20)
        Me.txtproductheaderrside.TabIndex = 76
        Me.txtproductheaderrside.Text = "18"
        '
        'txtcomapnyheaderrside
        '
        Me.txtcomapnyheaderrside.Location = New System.Drawing.Point(882, 337)
        Me.txtcomapnyheaderrside.Name = "txtcomapnyheaderrside"
        Me.txtcomapnyheaderrside.Size = New System.Drawing.Size(31, 20)
        Me.txtcomapnyheaderrside.TabIndex = 75
        Me.txtcomapnyheaderrside.Text = "25"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Silver
        Me.GroupBox3.Controls.Add(Me.txtsalerateup)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.txtbarcodeno)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.txtbarcodeup)
        Me.GroupBox3.Controls.Add(Me.txtsizeup)
        Me.GroupBox3.Controls.Add(Me.txtmrpup)
        Me.GroupBox3.Controls.Add(Me.txtproductnameup)
        Me.GroupBox3.Controls.Add(Me.txtcompanyup)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Location = New System.Drawing.Point(398, 363)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(194, 178)
        Me.GroupBox3.TabIndex = 81
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Label Taxt Matter up and down . . . ."
        '
        'txtsalerateup
        '
        Me.txtsalerateup.Location = New System.Drawing.Point(132, 145)
        Me.txtsalerateup.Name = "txtsalerateup"
        Me.txtsalerateup.Size = New System.Drawing.Size(43, 20)
        Me.txtsalerateup.TabIndex = 67
        Me.txtsalerateup.Text = "158"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 146)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 20)
        Me.Label4.TabIndex = 67
        Me.Label4.Text = "Sale Rate:"
        '
        'txtbarcodeno
        '
        Me.txtbarcodeno.Location = New System.Drawing.Point(132, 124)
        Me.txtbarcodeno.Name = "txtbarcodeno"
        Me.txtbarcodeno.Size = New System.Drawing.Size(43, 20)
        Me.txtbarcodeno.TabIndex = 66
        Me.txtbarcodeno.Text = "200"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 124)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(116, 20)
        Me.Label7.TabIndex = 65
        Me.Label7.Text = "Bar Code No:"
        '
        'txtbarcodeup
        '
        Me.txtbarcodeup.Location = New System.Drawing.Point(132, 102)
        Me.txtbarcodeup.Name = "txtbarcodeup"
        Me.txtbarcodeup.Size = New System.Drawing.Size(43, 20)
        Me.txtbarcodeup.TabIndex = 62
        Me.txtbarcodeup.Text = "148"
        '
        'txtsizeup
        '
        Me.txtsizeup.Location = New System.Drawing.Point(132, 82)
        Me.txtsizeup.Name = "txtsizeup"
        Me.txtsizeup.Size = New System.Drawing.Size(43, 20)
        Me.txtsizeup.TabIndex = 61
        Me.txtsizeup.Text = "158"
        '
        'txtmrpup
        '
        Me.txtmrpup.Location = New System.Drawing.Point(132, 63)
        Me.txtmrpup.Name = "txtmrpup"
        Me.txtmrpup.Size = New System.Drawing.Size(43, 20)
        Me.txtmrpup.TabIndex = 60
        Me.txtmrpup.Text = "158"
        '
        'txtproductnameup
        '
        Me.txtproductnameup.Location = New System.Drawing.Point(132, 43)
        Me.txtproductnameup.Name = "txtproductnameup"
        Me.txtproductnameup.Size = New System.Drawing.Size(43, 20)
        Me.txtproductnameup.TabIndex = 59
        Me.txtproductnameup.Text = "158"
        '
        'txtcompanyup
        '
        Me.txtcompanyup.Location = New System.Drawing.Point(132, 22)
        Me.txtcompanyup.Name = "txtcompanyup"
        Me.txtcompanyup.Size = New System.Drawing.Size(43, 20)
        Me.txtcompanyup.TabIndex = 54
        Me.txtcompanyup.Text = "158"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(10, 102)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(89, 20)
        Me.Label15.TabIndex = 58
        Me.Label15.Text = "Bar Code:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(10, 81)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(44, 20)
        Me.Label16.TabIndex = 57
        Me.Label16.Text = "Size"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(10, 61)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(44, 20)
        Me.Label17.TabIndex = 56
        Me.Label17.Text = "Mrp:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(9, 40)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(126, 20)
        Me.Label18.TabIndex = 55
        Me.Label18.Text = "product Name:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(6, 18)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(88, 20)
        Me.Label24.TabIndex = 54
        Me.Label24.Text = "Company:"
        '
        'PrintDocument1
        '
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Silver
        Me.GroupBox4.Controls.Add(Me.txtsalerateonoff)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.txtbarcodenoonoff)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.txtbarcodepnoff)
        Me.GroupBox4.Controls.Add(Me.txtsizeonoff)
        Me.GroupBox4.Controls.Add(Me.txtmrponoff)
        Me.GroupBox4.Controls.Add(Me.txtproductonoff)
        Me.GroupBox4.Controls.Add(Me.txtcompanyonoff)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Location = New System.Drawing.Point(598, 363)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(208, 178)
        Me.GroupBox4.TabIndex = 82
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Print On And Off . . . ."
        '
        'txtsalerateonoff
        '
        Me.txtsalerateonoff.Location = New System.Drawing.Point(162, 145)
        Me.txtsalerateonoff.Name = "txtsalerateonoff"
        Me.txtsalerateonoff.Size = New System.Drawing.Size(43, 20)
        Me.txtsalerateonoff.TabIndex = 67
        Me.txtsalerateonoff.Text = "1"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(10, 146)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(94, 20)
        Me.Label27.TabIndex = 67
        Me.Label27.Text = "Sale Rate:"
        '
        'txtbarcodenoonoff
        '
        Me.txtbarcodenoonoff.Location = New System.Drawing.Point(162, 124)
        Me.txtbarcodenoonoff.Name = "txtbarcodenoonoff"
        Me.txtbarcodenoonoff.Size = New System.Drawing.Size(43, 20)
        Me.txtbarcodenoonoff.TabIndex = 66
        Me.txtbarcodenoonoff.Text = "1"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(10, 124)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(116, 20)
        Me.Label30.TabIndex = 65
        Me.Label30.Text = "Bar Code No:"
        '
        'txtbarcodepnoff
        '
        Me.txtbarcodepnoff.Location = New System.Drawing.Point(162, 102)
        Me.txtbarcodepnoff.Name = "txtbarcodepnoff"
        Me.txtbarcodepnoff.Size = New System.Drawing.Size(43, 20)
        Me.txtbarcodepnoff.TabIndex = 62
        Me.txtbarcodepnoff.Text = "1"
        '
        'txtsizeonoff
        '
        Me.txtsizeonoff.Location = New System.Drawing.Point(162, 82)
        Me.txtsizeonoff.Name = "txtsizeonoff"
        Me.txtsizeonoff.Size = New System.Drawing.Size(43, 20)
        Me.txtsizeonoff.TabIndex = 61
        Me.txtsizeonoff.Text = "1"
        '
        'txtmrponoff
        '
        Me.txtmrponoff.Location = New System.Drawing.Point(162, 63)
        Me.txtmrponoff.Name = "txtmrponoff"
        Me.txtmrponoff.Size = New System.Drawing.Size(43, 20)
        Me.txtmrponoff.TabIndex = 60
        Me.txtmrponoff.Text = "1"
        '
        'txtproductonoff
        '
        Me.txtproductonoff.Location = New System.Drawing.Point(162, 43)
        Me.txtproductonoff.Name = "txtproductonoff"
        Me.txtproductonoff.Size = New System.Drawing.Size(43, 20)
        Me.txtproductonoff.TabIndex = 59
        Me.txtproductonoff.Text = "1"
        '
        'txtcompanyonoff
        '
        Me.txtcompanyonoff.Location = New System.Drawing.Point(162, 22)
        Me.txtcompanyonoff.Name = "txtcompanyonoff"
        Me.txtcompanyonoff.Size = New System.Drawing.Size(43, 20)
        Me.txtcompanyonoff.TabIndex = 54
        Me.txtcompanyonoff.Text = "1"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(10, 102)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(89, 20)
        Me.Label34.TabIndex = 58
        Me.Label34.Text = "Bar Code:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(10, 81)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(44, 20)
        Me.Label35.TabIndex = 57
        Me.Label35.Text = "Size"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(10, 61)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(44, 20)
        Me.Label36.TabIndex = 56
        Me.Label36.Text = "Mrp:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(9, 40)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(126, 20)
        Me.Label37.TabIndex = 55
        Me.Label37.Text = "product Name:"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(6, 18)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(88, 20)
        Me.Label38.TabIndex = 54
        Me.Label38.Text = "Company "
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Red
        Me.Label39.Location = New System.Drawing.Point(16, 363)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(147, 20)
        Me.Label39.TabIndex = 68
        Me.Label39.Text = "1st Left Space...."
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Red
        Me.Label40.Location = New System.Drawing.Point(202, 362)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(142, 20)
        Me.Label40.TabIndex = 83
        Me.Label40.Text = "2 nd Left Space."
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Red
        Me.Label41.Location = New System.Drawing.Point(398, 362)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(163, 20)
        Me.Label41.TabIndex = 84
        Me.Label41.Text = "Paragraph Space..."
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Red
        Me.Label42.Location = New System.Drawing.Point(598, 363)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(139, 20)
        Me.Label42.TabIndex = 85
        Me.Label42.Text = "On / Off Print....."
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.Yellow
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(171, 289)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(111, 24)
        Me.ComboBox1.TabIndex = 86
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox5.Controls.Add(Me.txtcompanyprintname)
        Me.GroupBox5.Controls.Add(Me.Label54)
        Me.GroupBox5.Controls.Add(Me.txtsaleratename)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.txtmrpname)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Controls.Add(Me.txtsaleratesize)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.txtmrpsize)
        Me.GroupBox5.Controls.Add(Me.txtproductsize)
        Me.GroupBox5.Controls.Add(Me.txtcompanysize)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Location = New System.Drawing.Point(812, 363)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(271, 178)
        Me.GroupBox5.TabIndex = 83
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Print On And Off . . . ."
        '
        'txtcompanyprintname
        '
        Me.txtcompanyprintname.Location = New System.Drawing.Point(133, 152)
        Me.txtcompanyprintname.Name = "txtcompanyprintname"
        Me.txtcompanyprintname.Size = New System.Drawing.Size(134, 20)
        Me.txtcompanyprintname.TabIndex = 92
        Me.txtcompanyprintname.Text = "."
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(11, 154)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(118, 16)
        Me.Label54.TabIndex = 93
        Me.Label54.Text = "Company Name"
        '
        'txtsaleratename
        '
        Me.txtsaleratename.Location = New System.Drawing.Point(133, 130)
        Me.txtsaleratename.Name = "txtsaleratename"
        Me.txtsaleratename.Size = New System.Drawing.Size(134, 20)
        Me.txtsaleratename.TabIndex = 90
        Me.txtsaleratename.Text = "SALE RATE"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(11, 132)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(126, 16)
        Me.Label45.TabIndex = 91
        Me.Label45.Text = "Sale Rate Name:"
        '
        'txtmrpname
        '
        Me.txtmrpname.Location = New System.Drawing.Point(133, 108)
        Me.txtmrpname.Name = "txtmrpname"
        Me.txtmrpname.Size = New System.Drawing.Size(134, 20)
        Me.txtmrpname.TabIndex = 89
        Me.txtmrpname.Text = "MRP"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(11, 110)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(116, 16)
        Me.Label46.TabIndex = 88
        Me.Label46.Text = "Mrp Rate Name"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Red
        Me.Label51.Location = New System.Drawing.Point(0, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(205, 18)
        Me.Label51.TabIndex = 87
        Me.Label51.Text = "SIZE AND NAME . . . . . . ."
        '
        'txtsaleratesize
        '
        Me.txtsaleratesize.Location = New System.Drawing.Point(132, 86)
        Me.txtsaleratesize.Name = "txtsaleratesize"
        Me.txtsaleratesize.Size = New System.Drawing.Size(73, 20)
        Me.txtsaleratesize.TabIndex = 67
        Me.txtsaleratesize.Text = "10"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(10, 88)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(115, 16)
        Me.Label44.TabIndex = 67
        Me.Label44.Text = "Sale Rate Size:"
        '
        'txtmrpsize
        '
        Me.txtmrpsize.Location = New System.Drawing.Point(132, 65)
        Me.txtmrpsize.Name = "txtmrpsize"
        Me.txtmrpsize.Size = New System.Drawing.Size(73, 20)
        Me.txtmrpsize.TabIndex = 60
        Me.txtmrpsize.Text = "10"
        '
        'txtproductsize
        '
        Me.txtproductsize.Location = New System.Drawing.Point(132, 43)
        Me.txtproductsize.Name = "txtproductsize"
        Me.txtproductsize.Size = New System.Drawing.Size(73, 20)
        Me.txtproductsize.TabIndex = 59
        Me.txtproductsize.Text = "10"
        '
        'txtcompanysize
        '
        Me.txtcompanysize.Location = New System.Drawing.Point(132, 22)
        Me.txtcompanysize.Name = "txtcompanysize"
        Me.txtcompanysize.Size = New System.Drawing.Size(73, 20)
        Me.txtcompanysize.TabIndex = 54
        Me.txtcompanysize.Text = "10"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(10, 65)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(68, 16)
        Me.Label48.TabIndex = 56
        Me.Label48.Text = "Mrp Size"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(9, 42)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(94, 16)
        Me.Label49.TabIndex = 55
        Me.Label49.Text = "product Size"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(6, 22)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(107, 16)
        Me.Label50.TabIndex = 54
        Me.Label50.Text = "Company Size"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(12, 291)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(169, 20)
        Me.RadioButton1.TabIndex = 87
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Select Barcode size."
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Gray
        Me.GroupBox6.Location = New System.Drawing.Point(1084, 0)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(285, 748)
        Me.GroupBox6.TabIndex = 88
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "----"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox7.Controls.Add(Me.Label47)
        Me.GroupBox7.Location = New System.Drawing.Point(1, 0)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(1369, 43)
        Me.GroupBox7.TabIndex = 280
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "-"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Blue
        Me.Label47.Location = New System.Drawing.Point(7, 13)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(319, 29)
        Me.Label47.TabIndex = 243
        Me.Label47.Text = "Bar Code Label Print  . . . ."
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(940, 542)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(144, 35)
        Me.Button1.TabIndex = 281
        Me.Button1.Text = "&Cancel"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MaskedTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox1.Location = New System.Drawing.Point(437, 578)
        Me.MaskedTextBox1.Mask = "00/0000"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(74, 22)
        Me.MaskedTextBox1.TabIndex = 282
        Me.MaskedTextBox1.Text = "111111"
        '
        'cmbbarcodetagsizedefult
        '
        Me.cmbbarcodetagsizedefult.BackColor = System.Drawing.Color.Yellow
        Me.cmbbarcodetagsizedefult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbbarcodetagsizedefult.FormattingEnabled = True
        Me.cmbbarcodetagsizedefult.Items.AddRange(New Object() {"50x38", "38x50", "32x25"})
        Me.cmbbarcodetagsizedefult.Location = New System.Drawing.Point(9, 599)
        Me.cmbbarcodetagsizedefult.Name = "cmbbarcodetagsizedefult"
        Me.cmbbarcodetagsizedefult.Size = New System.Drawing.Size(229, 24)
        Me.cmbbarcodetagsizedefult.TabIndex = 284
        Me.cmbbarcodetagsizedefult.Text = "Select"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(13, 576)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(220, 20)
        Me.Label55.TabIndex = 67
        Me.Label55.Text = "Defult Size Barcode Tag >"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(9, 625)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(224, 65)
        Me.RichTextBox1.TabIndex = 285
        Me.RichTextBox1.Text = ""
        '
        'barcodesetdynemic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1366, 745)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.cmbbarcodetagsizedefult)
        Me.Controls.Add(Me.MaskedTextBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtproductheaderrside)
        Me.Controls.Add(Me.txtcomapnyheaderrside)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "barcodesetdynemic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "barcodesetdynemic"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView2account, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
