Partial Class salewhosalepos
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'cmbformatname
        '
        cmbformatname.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        cmbformatname.AutoCompleteSource = AutoCompleteSource.ListItems
        cmbformatname.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        cmbformatname.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbformatname.FormattingEnabled = True
        cmbformatname.Items.AddRange(New Object() {"posbill", "posbilligst"})
        cmbformatname.Location = New System.Drawing.Point(743, 586)
        cmbformatname.Name = "cmbformatname"
        cmbformatname.Size = New System.Drawing.Size(77, 26)
        cmbformatname.TabIndex = 246
        cmbformatname.Text = "posbill"
        '
        'DataGridView1
        '
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.BackgroundColor = System.Drawing.Color.AliceBlue
        DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Column4, Column5, Column6, Column7, Column12, Column46, Column47})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        DataGridView1.Location = New System.Drawing.Point(1096, 28)
        DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        DataGridView1.RowHeadersVisible = False
        DataGridView1.Size = New System.Drawing.Size(266, 153)
        DataGridView1.TabIndex = 250
        '
        'Column4
        '
        Column4.HeaderText = "Date"
        Column4.Name = "Column4"
        Column4.Width = 80
        '
        'Column5
        '
        Column5.HeaderText = "Inv No"
        Column5.Name = "Column5"
        Column5.Width = 65
        '
        'Column6
        '
        Column6.HeaderText = "Qty+Free"
        Column6.Name = "Column6"
        Column6.Width = 151
        '
        'Column7
        '
        Column7.HeaderText = "Rate"
        Column7.Name = "Column7"
        '
        'Column12
        '
        Column12.HeaderText = "Dis%"
        Column12.Name = "Column12"
        '
        'Column46
        '
        Column46.HeaderText = "Account Name"
        Column46.Name = "Column46"
        Column46.Width = 121
        '
        'Column47
        '
        Column47.HeaderText = "Entry Type"
        Column47.Name = "Column47"
        '
        'DataGridView4posgride
        '
        DataGridView4posgride.AllowUserToAddRows = False
        DataGridView4posgride.BackgroundColor = System.Drawing.Color.White
        DataGridView4posgride.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView4posgride.Location = New System.Drawing.Point(6, 14)
        DataGridView4posgride.Name = "DataGridView4posgride"
        DataGridView4posgride.ReadOnly = True
        DataGridView4posgride.RowHeadersVisible = False
        DataGridView4posgride.Size = New System.Drawing.Size(1061, 283)
        DataGridView4posgride.TabIndex = 251
        '
        'DataGridView4batch
        '
        DataGridView4batch.AllowUserToAddRows = False
        DataGridView4batch.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridView4batch.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView4batch.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Column28, Column29, Column30, Column31, Column32, Column33, Column34, Column35, Column50})
        DataGridView4batch.Location = New System.Drawing.Point(8, 81)
        DataGridView4batch.Name = "DataGridView4batch"
        DataGridView4batch.ReadOnly = True
        DataGridView4batch.RowHeadersVisible = False
        DataGridView4batch.Size = New System.Drawing.Size(827, 338)
        DataGridView4batch.TabIndex = 252
        '
        'Column28
        '
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Column28.DefaultCellStyle = DataGridViewCellStyle4
        Column28.HeaderText = "Batch No"
        Column28.Name = "Column28"
        Column28.ReadOnly = True
        Column28.Width = 111
        '
        'Column29
        '
        Column29.HeaderText = "Stock"
        Column29.Name = "Column29"
        Column29.ReadOnly = True
        '
        'Column30
        '
        Column30.HeaderText = "Mrp Rate"
        Column30.Name = "Column30"
        Column30.ReadOnly = True
        '
        'Column31
        '
        Column31.HeaderText = "Sale Rate"
        Column31.Name = "Column31"
        Column31.ReadOnly = True
        Column31.Width = 111
        '
        'Column32
        '
        Column32.HeaderText = "Pur rate"
        Column32.Name = "Column32"
        Column32.ReadOnly = True
        '
        'Column33
        '
        Column33.HeaderText = "Trade rate"
        Column33.Name = "Column33"
        Column33.ReadOnly = True
        Column33.Width = 111
        '
        'Column34
        '
        Column34.HeaderText = "Scheme"
        Column34.Name = "Column34"
        Column34.ReadOnly = True
        '
        'Column35
        '
        DataGridViewCellStyle5.Format = "MM/yyyy"
        Column35.DefaultCellStyle = DataGridViewCellStyle5
        Column35.HeaderText = "Expiry"
        Column35.Name = "Column35"
        Column35.ReadOnly = True
        Column35.Width = 80
        '
        'Column50
        '
        Column50.HeaderText = "GDN"
        Column50.Name = "Column50"
        Column50.ReadOnly = True
        '
        'GroupBox7batchdetails
        '
        GroupBox7batchdetails.BackColor = System.Drawing.Color.Gray
        GroupBox7batchdetails.Controls.Add(lblgodownname)
        GroupBox7batchdetails.Controls.Add(Label127)
        GroupBox7batchdetails.Controls.Add(Label128)
        GroupBox7batchdetails.Controls.Add(lbldate)
        GroupBox7batchdetails.Controls.Add(DataGridView4batch)
        GroupBox7batchdetails.Controls.Add(lblsupplier)
        GroupBox7batchdetails.Controls.Add(lblcompany)
        GroupBox7batchdetails.Controls.Add(Label95)
        GroupBox7batchdetails.Controls.Add(Label97)
        GroupBox7batchdetails.Controls.Add(Label98)
        GroupBox7batchdetails.Controls.Add(Label99)
        GroupBox7batchdetails.Controls.Add(Label100)
        GroupBox7batchdetails.Controls.Add(Label101)
        GroupBox7batchdetails.Controls.Add(lblenteyno)
        GroupBox7batchdetails.Controls.Add(lblbillno)
        GroupBox7batchdetails.Controls.Add(lbldisper)
        GroupBox7batchdetails.Controls.Add(Label105)
        GroupBox7batchdetails.Controls.Add(Label106)
        GroupBox7batchdetails.Controls.Add(Label107)
        GroupBox7batchdetails.Controls.Add(Label108)
        GroupBox7batchdetails.Controls.Add(Label109)
        GroupBox7batchdetails.Controls.Add(Label110)
        GroupBox7batchdetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox7batchdetails.Location = New System.Drawing.Point(238, 218)
        GroupBox7batchdetails.Name = "GroupBox7batchdetails"
        GroupBox7batchdetails.Size = New System.Drawing.Size(846, 437)
        GroupBox7batchdetails.TabIndex = 246
        GroupBox7batchdetails.TabStop = False
        GroupBox7batchdetails.Text = "Batch Details"
        '
        'lblgodownname
        '
        lblgodownname.AutoSize = True
        lblgodownname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblgodownname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        lblgodownname.Location = New System.Drawing.Point(577, 19)
        lblgodownname.Name = "lblgodownname"
        lblgodownname.Size = New System.Drawing.Size(12, 16)
        lblgodownname.TabIndex = 255
        lblgodownname.Text = "-"
        '
        'Label127
        '
        Label127.AutoSize = True
        Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label127.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label127.Location = New System.Drawing.Point(564, 17)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(11, 16)
        Label127.TabIndex = 254
        Label127.Text = ":"
        '
        'Label128
        '
        Label128.AutoSize = True
        Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label128.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label128.Location = New System.Drawing.Point(497, 17)
        Label128.Name = "Label128"
        Label128.Size = New System.Drawing.Size(58, 16)
        Label128.TabIndex = 253
        Label128.Text = "Godown"
        '
        'lbldate
        '
        lbldate.AutoSize = True
        lbldate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbldate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        lbldate.Location = New System.Drawing.Point(304, 58)
        lbldate.Name = "lbldate"
        lbldate.Size = New System.Drawing.Size(12, 16)
        lbldate.TabIndex = 24
        lbldate.Text = "-"
        '
        'lblsupplier
        '
        lblsupplier.AutoSize = True
        lblsupplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblsupplier.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        lblsupplier.Location = New System.Drawing.Point(304, 38)
        lblsupplier.Name = "lblsupplier"
        lblsupplier.Size = New System.Drawing.Size(12, 16)
        lblsupplier.TabIndex = 23
        lblsupplier.Text = "-"
        '
        'lblcompany
        '
        lblcompany.AutoSize = True
        lblcompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblcompany.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        lblcompany.Location = New System.Drawing.Point(304, 15)
        lblcompany.Name = "lblcompany"
        lblcompany.Size = New System.Drawing.Size(12, 16)
        lblcompany.TabIndex = 22
        lblcompany.Text = "-"
        '
        'Label95
        '
        Label95.AutoSize = True
        Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label95.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label95.Location = New System.Drawing.Point(291, 58)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(11, 16)
        Label95.TabIndex = 21
        Label95.Text = ":"
        '
        'Label97
        '
        Label97.AutoSize = True
        Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label97.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label97.Location = New System.Drawing.Point(291, 36)
        Label97.Name = "Label97"
        Label97.Size = New System.Drawing.Size(11, 16)
        Label97.TabIndex = 20
        Label97.Text = ":"
        '
        'Label98
        '
        Label98.AutoSize = True
        Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label98.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label98.Location = New System.Drawing.Point(291, 15)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(11, 16)
        Label98.TabIndex = 19
        Label98.Text = ":"
        '
        'Label99
        '
        Label99.AutoSize = True
        Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label99.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label99.Location = New System.Drawing.Point(223, 58)
        Label99.Name = "Label99"
        Label99.Size = New System.Drawing.Size(37, 16)
        Label99.TabIndex = 18
        Label99.Text = "Date"
        '
        'Label100
        '
        Label100.AutoSize = True
        Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label100.Location = New System.Drawing.Point(223, 36)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(74, 16)
        Label100.TabIndex = 17
        Label100.Text = "SUPPLIER"
        '
        'Label101
        '
        Label101.AutoSize = True
        Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label101.Location = New System.Drawing.Point(223, 15)
        Label101.Name = "Label101"
        Label101.Size = New System.Drawing.Size(66, 16)
        Label101.TabIndex = 16
        Label101.Text = "Company"
        '
        'lblenteyno
        '
        lblenteyno.AutoSize = True
        lblenteyno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblenteyno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        lblenteyno.Location = New System.Drawing.Point(87, 60)
        lblenteyno.Name = "lblenteyno"
        lblenteyno.Size = New System.Drawing.Size(12, 16)
        lblenteyno.TabIndex = 15
        lblenteyno.Text = "-"
        '
        'lblbillno
        '
        lblbillno.AutoSize = True
        lblbillno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblbillno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        lblbillno.Location = New System.Drawing.Point(87, 40)
        lblbillno.Name = "lblbillno"
        lblbillno.Size = New System.Drawing.Size(12, 16)
        lblbillno.TabIndex = 14
        lblbillno.Text = "-"
        '
        'lbldisper
        '
        lbldisper.AutoSize = True
        lbldisper.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbldisper.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        lbldisper.Location = New System.Drawing.Point(87, 17)
        lbldisper.Name = "lbldisper"
        lbldisper.Size = New System.Drawing.Size(12, 16)
        lbldisper.TabIndex = 13
        lbldisper.Text = "-"
        '
        'Label105
        '
        Label105.AutoSize = True
        Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label105.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label105.Location = New System.Drawing.Point(74, 60)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(11, 16)
        Label105.TabIndex = 12
        Label105.Text = ":"
        '
        'Label106
        '
        Label106.AutoSize = True
        Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label106.Location = New System.Drawing.Point(74, 38)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(11, 16)
        Label106.TabIndex = 11
        Label106.Text = ":"
        '
        'Label107
        '
        Label107.AutoSize = True
        Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label107.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label107.Location = New System.Drawing.Point(74, 17)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(11, 16)
        Label107.TabIndex = 10
        Label107.Text = ":"
        '
        'Label108
        '
        Label108.AutoSize = True
        Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label108.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label108.Location = New System.Drawing.Point(6, 60)
        Label108.Name = "Label108"
        Label108.Size = New System.Drawing.Size(59, 16)
        Label108.TabIndex = 9
        Label108.Text = "Entry No"
        '
        'Label109
        '
        Label109.AutoSize = True
        Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label109.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label109.Location = New System.Drawing.Point(6, 38)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(47, 16)
        Label109.TabIndex = 8
        Label109.Text = "Bill No"
        '
        'Label110
        '
        Label110.AutoSize = True
        Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label110.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label110.Location = New System.Drawing.Point(6, 17)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(43, 16)
        Label110.TabIndex = 7
        Label110.Text = "Dis %"
        '
        'GroupBox7itemgride
        '
        GroupBox7itemgride.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        GroupBox7itemgride.Controls.Add(Button1)
        GroupBox7itemgride.Controls.Add(DataGridView4posgride)
        GroupBox7itemgride.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox7itemgride.Location = New System.Drawing.Point(5, 247)
        GroupBox7itemgride.Name = "GroupBox7itemgride"
        GroupBox7itemgride.Size = New System.Drawing.Size(1073, 333)
        GroupBox7itemgride.TabIndex = 252
        GroupBox7itemgride.TabStop = False
        '
        'Button1
        '
        Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Button1.ForeColor = System.Drawing.Color.White
        Button1.Location = New System.Drawing.Point(4, 298)
        Button1.Name = "Button1"
        Button1.Size = New System.Drawing.Size(76, 25)
        Button1.TabIndex = 253
        Button1.Text = "&Order"
        Button1.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button7.ForeColor = System.Drawing.Color.Black
        Button7.Location = New System.Drawing.Point(3, 588)
        Button7.Name = "Button7"
        Button7.Size = New System.Drawing.Size(49, 21)
        Button7.TabIndex = 1693
        Button7.Text = "Order"
        Button7.UseVisualStyleBackColor = False
        '
        'txtbarcodeno
        '
        txtbarcodeno.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        txtbarcodeno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtbarcodeno.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtbarcodeno.Location = New System.Drawing.Point(386, 213)
        txtbarcodeno.Margin = New System.Windows.Forms.Padding(4)
        txtbarcodeno.Name = "txtbarcodeno"
        txtbarcodeno.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtbarcodeno.Size = New System.Drawing.Size(93, 29)
        txtbarcodeno.TabIndex = 1694
        txtbarcodeno.TabStop = False
        '
        'ckhroundedoff
        '
        ckhroundedoff.AutoSize = True
        ckhroundedoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ckhroundedoff.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        ckhroundedoff.Location = New System.Drawing.Point(1096, 539)
        ckhroundedoff.Name = "ckhroundedoff"
        ckhroundedoff.Size = New System.Drawing.Size(59, 19)
        ckhroundedoff.TabIndex = 1695
        ckhroundedoff.Text = "R.Off :"
        ckhroundedoff.UseVisualStyleBackColor = True
        '
        'cmbitemsearch
        '
        cmbitemsearch.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        cmbitemsearch.AutoCompleteSource = AutoCompleteSource.ListItems
        cmbitemsearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        cmbitemsearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbitemsearch.FormattingEnabled = True
        cmbitemsearch.Items.AddRange(New Object() {"ITEM", "BARCODE", "GROUP", "COMPANY", "UNIT"})
        cmbitemsearch.Location = New System.Drawing.Point(209, 608)
        cmbitemsearch.Name = "cmbitemsearch"
        cmbitemsearch.Size = New System.Drawing.Size(99, 23)
        cmbitemsearch.TabIndex = 1696
        cmbitemsearch.Text = "ITEM"
        '
        'chkitemsearchtype
        '
        chkitemsearchtype.AutoSize = True
        chkitemsearchtype.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkitemsearchtype.ForeColor = System.Drawing.Color.Maroon
        chkitemsearchtype.Location = New System.Drawing.Point(56, 610)
        chkitemsearchtype.Name = "chkitemsearchtype"
        chkitemsearchtype.Size = New System.Drawing.Size(145, 19)
        chkitemsearchtype.TabIndex = 1697
        chkitemsearchtype.Text = "Item Search Type :"
        chkitemsearchtype.UseVisualStyleBackColor = True
        '
        'chkpack1
        '
        chkpack1.AutoSize = True
        chkpack1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkpack1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        chkpack1.Location = New System.Drawing.Point(1261, 5)
        chkpack1.Name = "chkpack1"
        chkpack1.Size = New System.Drawing.Size(114, 19)
        chkpack1.TabIndex = 1698
        chkpack1.Text = "Check To Pack1"
        chkpack1.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        GroupBox7.Controls.Add(lblreturn)
        GroupBox7.Controls.Add(lblbillamt)
        GroupBox7.Controls.Add(Label111)
        GroupBox7.Controls.Add(Label44)
        GroupBox7.Controls.Add(Label45)
        GroupBox7.Controls.Add(txtnetamt)
        GroupBox7.Location = New System.Drawing.Point(1093, 555)
        GroupBox7.Name = "GroupBox7"
        GroupBox7.Size = New System.Drawing.Size(141, 100)
        GroupBox7.TabIndex = 1699
        GroupBox7.TabStop = False
        GroupBox7.Text = "."
        '
        'lblreturn
        '
        lblreturn.AutoSize = True
        lblreturn.Location = New System.Drawing.Point(98, 83)
        lblreturn.Name = "lblreturn"
        lblreturn.Size = New System.Drawing.Size(13, 13)
        lblreturn.TabIndex = 250
        lblreturn.Text = "0"
        '
        'lblbillamt
        '
        lblbillamt.AutoSize = True
        lblbillamt.Location = New System.Drawing.Point(98, 66)
        lblbillamt.Name = "lblbillamt"
        lblbillamt.Size = New System.Drawing.Size(13, 13)
        lblbillamt.TabIndex = 249
        lblbillamt.Text = "0"
        '
        'Label111
        '
        Label111.AutoSize = True
        Label111.Location = New System.Drawing.Point(6, 82)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(60, 13)
        Label111.TabIndex = 244
        Label111.Text = "Return Amt"
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Location = New System.Drawing.Point(6, 65)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(41, 13)
        Label44.TabIndex = 243
        Label44.Text = "Bill Amt"
        '
        'Label112
        '
        Label112.AutoSize = True
        Label112.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label112.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label112.ForeColor = System.Drawing.Color.DarkRed
        Label112.Location = New System.Drawing.Point(7, 243)
        Label112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label112.Name = "Label112"
        Label112.Size = New System.Drawing.Size(129, 19)
        Label112.TabIndex = 1700
        Label112.Text = "Item Name . . . . . . "
        '
        'Label113
        '
        Label113.AutoSize = True
        Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label113.ForeColor = System.Drawing.Color.Black
        Label113.Location = New System.Drawing.Point(1095, 388)
        Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(53, 15)
        Label113.TabIndex = 1701
        Label113.Text = "Item No."
        '
        'lblnoofitem
        '
        lblnoofitem.AutoSize = True
        lblnoofitem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblnoofitem.ForeColor = System.Drawing.Color.Black
        lblnoofitem.Location = New System.Drawing.Point(1154, 388)
        lblnoofitem.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        lblnoofitem.Name = "lblnoofitem"
        lblnoofitem.Size = New System.Drawing.Size(14, 15)
        lblnoofitem.TabIndex = 1702
        lblnoofitem.Text = "0"
        '
        'RichTextBox2shipto
        '
        RichTextBox2shipto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RichTextBox2shipto.Location = New System.Drawing.Point(1093, 185)
        RichTextBox2shipto.Name = "RichTextBox2shipto"
        RichTextBox2shipto.Size = New System.Drawing.Size(268, 200)
        RichTextBox2shipto.TabIndex = 1703
        RichTextBox2shipto.Text = "Ship To ..."
        '
        'Label114
        '
        Label114.AutoSize = True
        Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label114.Location = New System.Drawing.Point(314, 613)
        Label114.Name = "Label114"
        Label114.Size = New System.Drawing.Size(665, 15)
        Label114.TabIndex = 1704
        Label114.Text = "Select Mob No/Account Name Press ' F2' For Dues , Item Details & Desc : F9 , Ship" & _
    " To  : F8 , Account Name With Item : F10"
        '
        'RichTextBox2itemdesc
        '
        RichTextBox2itemdesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        RichTextBox2itemdesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RichTextBox2itemdesc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        RichTextBox2itemdesc.Location = New System.Drawing.Point(1095, 298)
        RichTextBox2itemdesc.Name = "RichTextBox2itemdesc"
        RichTextBox2itemdesc.Size = New System.Drawing.Size(238, 82)
        RichTextBox2itemdesc.TabIndex = 1705
        RichTextBox2itemdesc.Text = "Item Description :"
        '
        'Label116
        '
        Label116.AutoSize = True
        Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label116.ForeColor = System.Drawing.Color.Red
        Label116.Location = New System.Drawing.Point(1116, 658)
        Label116.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(107, 20)
        Label116.TabIndex = 1707
        Label116.Text = "Dues Amount"
        '
        'txtdusesamt
        '
        txtdusesamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        txtdusesamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtdusesamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtdusesamt.ForeColor = System.Drawing.Color.Red
        txtdusesamt.Location = New System.Drawing.Point(1097, 680)
        txtdusesamt.Margin = New System.Windows.Forms.Padding(4)
        txtdusesamt.Name = "txtdusesamt"
        txtdusesamt.ReadOnly = True
        txtdusesamt.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtdusesamt.Size = New System.Drawing.Size(133, 19)
        txtdusesamt.TabIndex = 1706
        txtdusesamt.TabStop = False
        txtdusesamt.Text = "0.00"
        txtdusesamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox8
        '
        GroupBox8.BackColor = System.Drawing.Color.LightSteelBlue
        GroupBox8.Controls.Add(Label43)
        GroupBox8.Controls.Add(Label125)
        GroupBox8.Controls.Add(Label124)
        GroupBox8.Controls.Add(Label123)
        GroupBox8.Controls.Add(Label122)
        GroupBox8.Controls.Add(Label121)
        GroupBox8.Controls.Add(Label120)
        GroupBox8.Controls.Add(Label119)
        GroupBox8.Controls.Add(Label118)
        GroupBox8.Controls.Add(Label117)
        GroupBox8.Controls.Add(Label115)
        GroupBox8.Location = New System.Drawing.Point(3, 185)
        GroupBox8.Name = "GroupBox8"
        GroupBox8.Size = New System.Drawing.Size(1088, 27)
        GroupBox8.TabIndex = 1708
        GroupBox8.TabStop = False
        GroupBox8.Text = "."
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label43.ForeColor = System.Drawing.Color.White
        Label43.Location = New System.Drawing.Point(98, 8)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(210, 13)
        Label43.TabIndex = 749
        Label43.Text = "Click Produt > Press ' Tab ' > Batch Enebal"
        '
        'Label125
        '
        Label125.AutoSize = True
        Label125.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label125.ForeColor = System.Drawing.Color.Black
        Label125.Location = New System.Drawing.Point(987, 5)
        Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(80, 19)
        Label125.TabIndex = 39
        Label125.Text = "AMOUNT"
        '
        'Label124
        '
        Label124.AutoSize = True
        Label124.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label124.ForeColor = System.Drawing.Color.Black
        Label124.Location = New System.Drawing.Point(908, 5)
        Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(58, 19)
        Label124.TabIndex = 38
        Label124.Text = "TAX %"
        '
        'Label123
        '
        Label123.AutoSize = True
        Label123.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label123.ForeColor = System.Drawing.Color.Black
        Label123.Location = New System.Drawing.Point(828, 6)
        Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label123.Name = "Label123"
        Label123.Size = New System.Drawing.Size(73, 19)
        Label123.TabIndex = 37
        Label123.Text = "DIS AMT"
        '
        'Label122
        '
        Label122.AutoSize = True
        Label122.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label122.ForeColor = System.Drawing.Color.Black
        Label122.Location = New System.Drawing.Point(770, 5)
        Label122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label122.Name = "Label122"
        Label122.Size = New System.Drawing.Size(49, 19)
        Label122.TabIndex = 36
        Label122.Text = "DIS%"
        '
        'Label121
        '
        Label121.AutoSize = True
        Label121.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label121.ForeColor = System.Drawing.Color.Black
        Label121.Location = New System.Drawing.Point(719, 5)
        Label121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(41, 19)
        Label121.TabIndex = 35
        Label121.Text = "QTY"
        '
        'Label120
        '
        Label120.AutoSize = True
        Label120.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label120.ForeColor = System.Drawing.Color.Black
        Label120.Location = New System.Drawing.Point(637, 5)
        Label120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(48, 19)
        Label120.TabIndex = 34
        Label120.Text = "RATE"
        '
        'Label119
        '
        Label119.AutoSize = True
        Label119.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label119.ForeColor = System.Drawing.Color.Black
        Label119.Location = New System.Drawing.Point(558, 5)
        Label119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(45, 19)
        Label119.TabIndex = 33
        Label119.Text = "MRP"
        '
        'Label118
        '
        Label118.AutoSize = True
        Label118.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label118.ForeColor = System.Drawing.Color.Black
        Label118.Location = New System.Drawing.Point(480, 5)
        Label118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(61, 19)
        Label118.TabIndex = 32
        Label118.Text = "BATCH"
        '
        'Label117
        '
        Label117.AutoSize = True
        Label117.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label117.ForeColor = System.Drawing.Color.Black
        Label117.Location = New System.Drawing.Point(386, 6)
        Label117.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(87, 19)
        Label117.TabIndex = 31
        Label117.Text = "BARCODE"
        '
        'Label115
        '
        Label115.AutoSize = True
        Label115.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label115.ForeColor = System.Drawing.Color.Black
        Label115.Location = New System.Drawing.Point(5, 5)
        Label115.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(86, 19)
        Label115.TabIndex = 30
        Label115.Text = "PRODUCT"
        '
        'DataGridView4mobbilldues
        '
        DataGridView4mobbilldues.AllowUserToAddRows = False
        DataGridView4mobbilldues.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridView4mobbilldues.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView4mobbilldues.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        DataGridView4mobbilldues.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView4mobbilldues.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn1, DataGridViewTextBoxColumn2, DataGridViewTextBoxColumn3, DataGridViewTextBoxColumn4, DataGridViewTextBoxColumn6, Column39, Column40, Column44, Column41, Column42, Column43, Column45})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView4mobbilldues.DefaultCellStyle = DataGridViewCellStyle7
        DataGridView4mobbilldues.Location = New System.Drawing.Point(1097, 185)
        DataGridView4mobbilldues.Name = "DataGridView4mobbilldues"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView4mobbilldues.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        DataGridView4mobbilldues.RowHeadersVisible = False
        DataGridView4mobbilldues.Size = New System.Drawing.Size(266, 109)
        DataGridView4mobbilldues.TabIndex = 1709
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewTextBoxColumn1.HeaderText = "Date"
        DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewTextBoxColumn2.HeaderText = "Inv No"
        DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        DataGridViewTextBoxColumn2.Width = 65
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewTextBoxColumn3.HeaderText = "Dues"
        DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        DataGridViewTextBoxColumn3.Width = 61
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewTextBoxColumn4.HeaderText = "Bill Amt"
        DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        DataGridViewTextBoxColumn4.Width = 90
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewTextBoxColumn6.HeaderText = "Paid Amt"
    End Sub
End Class
