Partial Class salewhosaleposjms
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
   
   
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle64.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle64.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle64.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle64.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle64.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle64
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(266, 153)
        Me.DataGridView1.TabIndex = 250
        '
        'Column4
        '
        Me.Column4.HeaderText = "Date"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 80
        '
        'Column5
        '
        Me.Column5.HeaderText = "Inv No"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 65
        '
        'Column6
        '
        Me.Column6.HeaderText = "Qty+Free"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 151
        '
        'Column7
        '
        Me.Column7.HeaderText = "Rate"
        Me.Column7.Name = "Column7"
        '
        'Column12
        '
        Me.Column12.HeaderText = "Dis%"
        Me.Column12.Name = "Column12"
        '
        'Column46
        '
        Me.Column46.HeaderText = "Account Name"
        Me.Column46.Name = "Column46"
        Me.Column46.Width = 121
        '
        'Column47
        '
        Me.Column47.HeaderText = "Entry Type"
        Me.Column47.Name = "Column47"
        '
        'DataGridView4posgride
        '
        Me.DataGridView4posgride.AllowUserToAddRows = False
        Me.DataGridView4posgride.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView4posgride.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4posgride.Location = New System.Drawing.Point(6, 14)
        Me.DataGridView4posgride.Name = "DataGridView4posgride"
        Me.DataGridView4posgride.ReadOnly = True
        Me.DataGridView4posgride.RowHeadersVisible = False
        Me.DataGridView4posgride.Size = New System.Drawing.Size(1061, 283)
        Me.DataGridView4posgride.TabIndex = 251
        '
        'DataGridView4batch
        '
        Me.DataGridView4batch.AllowUserToAddRows = False
        Me.DataGridView4batch.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DataGridView4batch.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4batch.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column28, Me.Column29, Me.Column30, Me.Column31, Me.Column32, Me.Column33, Me.Column34, Me.Column35, Me.Column50})
        Me.DataGridView4batch.Location = New System.Drawing.Point(8, 81)
        Me.DataGridView4batch.Name = "DataGridView4batch"
        Me.DataGridView4batch.ReadOnly = True
        Me.DataGridView4batch.RowHeadersVisible = False
        Me.DataGridView4batch.Size = New System.Drawing.Size(827, 338)
        Me.DataGridView4batch.TabIndex = 252
        '
        'Column28
        '
        DataGridViewCellStyle65.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column28.DefaultCellStyle = DataGridViewCellStyle65
        Me.Column28.HeaderText = "Batch No"
        Me.Column28.Name = "Column28"
        Me.Column28.ReadOnly = True
        Me.Column28.Width = 111
        '
        'Column29
        '
        Me.Column29.HeaderText = "Stock"
        Me.Column29.Name = "Column29"
        Me.Column29.ReadOnly = True
        '
        'Column30
        '
        Me.Column30.HeaderText = "Mrp Rate"
        Me.Column30.Name = "Column30"
        Me.Column30.ReadOnly = True
        '
        'Column31
        '
        Me.Column31.HeaderText = "Sale Rate"
        Me.Column31.Name = "Column31"
        Me.Column31.ReadOnly = True
        Me.Column31.Width = 111
        '
        'Column32
        '
        Me.Column32.HeaderText = "Pur rate"
        Me.Column32.Name = "Column32"
        Me.Column32.ReadOnly = True
        '
        'Column33
        '
        Me.Column33.HeaderText = "Trade rate"
        Me.Column33.Name = "Column33"
        Me.Column33.ReadOnly = True
        Me.Column33.Width = 111
        '
        'Column34
        '
        Me.Column34.HeaderText = "Scheme"
        Me.Column34.Name = "Column34"
        Me.Column34.ReadOnly = True
        '
        'Column35
        '
        DataGridViewCellStyle66.Format = "MM/yyyy"
        Me.Column35.DefaultCellStyle = DataGridViewCellStyle66
        Me.Column35.HeaderText = "Expiry"
        Me.Column35.Name = "Column35"
        Me.Column35.ReadOnly = True
        Me.Column35.Width = 80
        '
        'Column50
        '
        Me.Column50.HeaderText = "GDN"
        Me.Column50.Name = "Column50"
        Me.Column50.ReadOnly = True
        '
        'GroupBox7batchdetails
        '
        Me.GroupBox7batchdetails.BackColor = System.Drawing.Color.Gray
        Me.GroupBox7batchdetails.Controls.Add(Me.lblgodownname)
        Me.GroupBox7batchdetails.Controls.Add(Me.Label127)
        Me.GroupBox7batchdetails.Controls.Add(Me.Label128)
        Me.GroupBox7batchdetails.Controls.Add(Me.lbldate)
        Me.GroupBox7batchdetails.Controls.Add(Me.DataGridView4batch)
        Me.GroupBox7batchdetails.Controls.Add(Me.lblsupplier)
        Me.GroupBox7batchdetails.Controls.Add(Me.lblcompany)
        Me.GroupBox7batchdetails.Controls.Add(Me.Label95)
        Me.GroupBox7batchdetails.Controls.Add(Me.Label97)
        Me.GroupBox7batchdetails.Controls.Add(Me.Label98)
        Me.GroupBox7batchdetails.Controls.Add(Me.Label99)
        Me.GroupBox7batchdetails.Controls.Add(Me.Label100)
        Me.GroupBox7batchdetails.Controls.Add(Me.Label101)
        Me.GroupBox7batchdetails.Controls.Add(Me.lblenteyno)
        Me.GroupBox7batchdetails.Controls.Add(Me.lblbillno)
        Me.GroupBox7batchdetails.Controls.Add(Me.lbldisper)
        Me.GroupBox7batchdetails.Controls.Add(Me.Label105)
        Me.GroupBox7batchdetails.Controls.Add(Me.Label106)
        Me.GroupBox7batchdetails.Controls.Add(Me.Label107)
        Me.GroupBox7batchdetails.Controls.Add(Me.Label108)
        Me.GroupBox7batchdetails.Controls.Add(Me.Label109)
        Me.GroupBox7batchdetails.Controls.Add(Me.Label110)
        Me.GroupBox7batchdetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7batchdetails.Location = New System.Drawing.Point(238, 218)
        Me.GroupBox7batchdetails.Name = "GroupBox7batchdetails"
        Me.GroupBox7batchdetails.Size = New System.Drawing.Size(846, 441)
        Me.GroupBox7batchdetails.TabIndex = 246
        Me.GroupBox7batchdetails.TabStop = False
        Me.GroupBox7batchdetails.Text = "Batch Details"
        '
        'lblgodownname
        '
        Me.lblgodownname.AutoSize = True
        Me.lblgodownname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgodownname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblgodownname.Location = New System.Drawing.Point(577, 19)
        Me.lblgodownname.Name = "lblgodownname"
        Me.lblgodownname.Size = New System.Drawing.Size(12, 16)
        Me.lblgodownname.TabIndex = 255
        Me.lblgodownname.Text = "-"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label127.Location = New System.Drawing.Point(564, 17)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(11, 16)
        Me.Label127.TabIndex = 254
        Me.Label127.Text = ":"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label128.Location = New System.Drawing.Point(497, 17)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(58, 16)
        Me.Label128.TabIndex = 253
        Me.Label128.Text = "Godown"
        '
        'lbldate
        '
        Me.lbldate.AutoSize = True
        Me.lbldate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbldate.Location = New System.Drawing.Point(304, 58)
        Me.lbldate.Name = "lbldate"
        Me.lbldate.Size = New System.Drawing.Size(12, 16)
        Me.lbldate.TabIndex = 24
        Me.lbldate.Text = "-"
        '
        'lblsupplier
        '
        Me.lblsupplier.AutoSize = True
        Me.lblsupplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsupplier.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblsupplier.Location = New System.Drawing.Point(304, 38)
        Me.lblsupplier.Name = "lblsupplier"
        Me.lblsupplier.Size = New System.Drawing.Size(12, 16)
        Me.lblsupplier.TabIndex = 23
        Me.lblsupplier.Text = "-"
        '
        'lblcompany
        '
        Me.lblcompany.AutoSize = True
        Me.lblcompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcompany.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblcompany.Location = New System.Drawing.Point(304, 15)
        Me.lblcompany.Name = "lblcompany"
        Me.lblcompany.Size = New System.Drawing.Size(12, 16)
        Me.lblcompany.TabIndex = 22
        Me.lblcompany.Text = "-"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label95.Location = New System.Drawing.Point(291, 58)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(11, 16)
        Me.Label95.TabIndex = 21
        Me.Label95.Text = ":"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label97.Location = New System.Drawing.Point(291, 36)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(11, 16)
        Me.Label97.TabIndex = 20
        Me.Label97.Text = ":"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label98.Location = New System.Drawing.Point(291, 15)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(11, 16)
        Me.Label98.TabIndex = 19
        Me.Label98.Text = ":"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label99.Location = New System.Drawing.Point(223, 58)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(37, 16)
        Me.Label99.TabIndex = 18
        Me.Label99.Text = "Date"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label100.Location = New System.Drawing.Point(223, 36)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(74, 16)
        Me.Label100.TabIndex = 17
        Me.Label100.Text = "SUPPLIER"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label101.Location = New System.Drawing.Point(223, 15)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(66, 16)
        Me.Label101.TabIndex = 16
        Me.Label101.Text = "Company"
        '
        'lblenteyno
        '
        Me.lblenteyno.AutoSize = True
        Me.lblenteyno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblenteyno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblenteyno.Location = New System.Drawing.Point(87, 60)
        Me.lblenteyno.Name = "lblenteyno"
        Me.lblenteyno.Size = New System.Drawing.Size(12, 16)
        Me.lblenteyno.TabIndex = 15
        Me.lblenteyno.Text = "-"
        '
        'lblbillno
        '
        Me.lblbillno.AutoSize = True
        Me.lblbillno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbillno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblbillno.Location = New System.Drawing.Point(87, 40)
        Me.lblbillno.Name = "lblbillno"
        Me.lblbillno.Size = New System.Drawing.Size(12, 16)
        Me.lblbillno.TabIndex = 14
        Me.lblbillno.Text = "-"
        '
        'lbldisper
        '
        Me.lbldisper.AutoSize = True
        Me.lbldisper.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldisper.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbldisper.Location = New System.Drawing.Point(87, 17)
        Me.lbldisper.Name = "lbldisper"
        Me.lbldisper.Size = New System.Drawing.Size(12, 16)
        Me.lbldisper.TabIndex = 13
        Me.lbldisper.Text = "-"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label105.Location = New System.Drawing.Point(74, 60)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(11, 16)
        Me.Label105.TabIndex = 12
        Me.Label105.Text = ":"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label106.Location = New System.Drawing.Point(74, 38)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(11, 16)
        Me.Label106.TabIndex = 11
        Me.Label106.Text = ":"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label107.Location = New System.Drawing.Point(74, 17)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(11, 16)
        Me.Label107.TabIndex = 10
        Me.Label107.Text = ":"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label108.Location = New System.Drawing.Point(6, 60)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(59, 16)
        Me.Label108.TabIndex = 9
        Me.Label108.Text = "Entry No"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label109.Location = New System.Drawing.Point(6, 38)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(47, 16)
        Me.Label109.TabIndex = 8
        Me.Label109.Text = "Bill No"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label110.Location = New System.Drawing.Point(6, 17)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(43, 16)
        Me.Label110.TabIndex = 7
        Me.Label110.Text = "Dis %"
        '
        'GroupBox7itemgride
        '
        Me.GroupBox7itemgride.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox7itemgride.Controls.Add(Me.Button1)
        Me.GroupBox7itemgride.Controls.Add(Me.DataGridView4posgride)
        Me.GroupBox7itemgride.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7itemgride.Location = New System.Drawing.Point(5, 247)
        Me.GroupBox7itemgride.Name = "GroupBox7itemgride"
        Me.GroupBox7itemgride.Size = New System.Drawing.Size(1073, 326)
        Me.GroupBox7itemgride.TabIndex = 252
        Me.GroupBox7itemgride.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(4, 298)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(76, 25)
        Me.Button1.TabIndex = 253
        Me.Button1.Text = "&Order"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(3, 588)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(49, 21)
        Me.Button7.TabIndex = 1693
        Me.Button7.Text = "Order"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'txtbarcodeno
        '
        Me.txtbarcodeno.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtbarcodeno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbarcodeno.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbarcodeno.Location = New System.Drawing.Point(386, 213)
        Me.txtbarcodeno.Margin = New System.Windows.Forms.Padding(4)
        Me.txtbarcodeno.Name = "txtbarcodeno"
        Me.txtbarcodeno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtbarcodeno.Size = New System.Drawing.Size(93, 29)
        Me.txtbarcodeno.TabIndex = 1694
        Me.txtbarcodeno.TabStop = False
        '
        'ckhroundedoff
        '
        Me.ckhroundedoff.AutoSize = True
        Me.ckhroundedoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckhroundedoff.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ckhroundedoff.Location = New System.Drawing.Point(1096, 503)
        Me.ckhroundedoff.Name = "ckhroundedoff"
        Me.ckhroundedoff.Size = New System.Drawing.Size(71, 19)
        Me.ckhroundedoff.TabIndex = 1695
        Me.ckhroundedoff.Text = "R.Off ....."
        Me.ckhroundedoff.UseVisualStyleBackColor = True
        '
        'cmbitemsearch
        '
        Me.cmbitemsearch.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbitemsearch.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbitemsearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbitemsearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbitemsearch.FormattingEnabled = True
        Me.cmbitemsearch.Items.AddRange(New Object() {"ITEM", "BARCODE", "GROUP", "COMPANY", "UNIT"})
        Me.cmbitemsearch.Location = New System.Drawing.Point(209, 608)
        Me.cmbitemsearch.Name = "cmbitemsearch"
        Me.cmbitemsearch.Size = New System.Drawing.Size(99, 23)
        Me.cmbitemsearch.TabIndex = 1696
        Me.cmbitemsearch.Text = "ITEM"
        '
        'chkitemsearchtype
        '
        Me.chkitemsearchtype.AutoSize = True
        Me.chkitemsearchtype.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkitemsearchtype.ForeColor = System.Drawing.Color.Maroon
        Me.chkitemsearchtype.Location = New System.Drawing.Point(56, 610)
        Me.chkitemsearchtype.Name = "chkitemsearchtype"
        Me.chkitemsearchtype.Size = New System.Drawing.Size(145, 19)
        Me.chkitemsearchtype.TabIndex = 1697
        Me.chkitemsearchtype.Text = "Item Search Type :"
        Me.chkitemsearchtype.UseVisualStyleBackColor = True
        '
        'chkpack1
        '
        Me.chkpack1.AutoSize = True
        Me.chkpack1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkpack1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkpack1.Location = New System.Drawing.Point(1261, 5)
        Me.chkpack1.Name = "chkpack1"
        Me.chkpack1.Size = New System.Drawing.Size(114, 19)
        Me.chkpack1.TabIndex = 1698
        Me.chkpack1.Text = "Check To Pack1"
        Me.chkpack1.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblreturn)
        Me.GroupBox7.Controls.Add(Me.lblbillamt)
        Me.GroupBox7.Controls.Add(Me.Label111)
        Me.GroupBox7.Controls.Add(Me.Label44)
        Me.GroupBox7.Controls.Add(Me.Label45)
        Me.GroupBox7.Controls.Add(Me.txtnetamt)
        Me.GroupBox7.Location = New System.Drawing.Point(1093, 519)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(141, 104)
        Me.GroupBox7.TabIndex = 1699
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "."
        '
        'lblreturn
        '
        Me.lblreturn.AutoSize = True
        Me.lblreturn.Location = New System.Drawing.Point(98, 83)
        Me.lblreturn.Name = "lblreturn"
        Me.lblreturn.Size = New System.Drawing.Size(13, 13)
        Me.lblreturn.TabIndex = 250
        Me.lblreturn.Text = "0"
        '
        'lblbillamt
        '
        Me.lblbillamt.AutoSize = True
        Me.lblbillamt.Location = New System.Drawing.Point(98, 66)
        Me.lblbillamt.Name = "lblbillamt"
        Me.lblbillamt.Size = New System.Drawing.Size(13, 13)
        Me.lblbillamt.TabIndex = 249
        Me.lblbillamt.Text = "0"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(6, 82)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(60, 13)
        Me.Label111.TabIndex = 244
        Me.Label111.Text = "Return Amt"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(6, 65)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(41, 13)
        Me.Label44.TabIndex = 243
        Me.Label44.Text = "Bill Amt"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label112.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.DarkRed
        Me.Label112.Location = New System.Drawing.Point(7, 243)
        Me.Label112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(129, 19)
        Me.Label112.TabIndex = 1700
        Me.Label112.Text = "Item Name . . . . . . "
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Black
        Me.Label113.Location = New System.Drawing.Point(1095, 395)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(53, 15)
        Me.Label113.TabIndex = 1701
        Me.Label113.Text = "Item No."
        '
        'lblnoofitem
        '
        Me.lblnoofitem.AutoSize = True
        Me.lblnoofitem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnoofitem.ForeColor = System.Drawing.Color.Black
        Me.lblnoofitem.Location = New System.Drawing.Point(1154, 395)
        Me.lblnoofitem.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblnoofitem.Name = "lblnoofitem"
        Me.lblnoofitem.Size = New System.Drawing.Size(14, 15)
        Me.lblnoofitem.TabIndex = 1702
        Me.lblnoofitem.Text = "0"
        '
        'RichTextBox2shipto
        '
        Me.RichTextBox2shipto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2shipto.Location = New System.Drawing.Point(1093, 185)
        Me.RichTextBox2shipto.Name = "RichTextBox2shipto"
        Me.RichTextBox2shipto.Size = New System.Drawing.Size(268, 200)
        Me.RichTextBox2shipto.TabIndex = 1703
        Me.RichTextBox2shipto.Text = "Ship To ..."
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(314, 613)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(665, 15)
        Me.Label114.TabIndex = 1704
        Me.Label114.Text = "Select Mob No/Account Name Press ' F2' For Dues , Item Details & Desc : F9 , Ship" & _
            " To  : F8 , Account Name With Item : F10"
        '
        'RichTextBox2itemdesc
        '
        Me.RichTextBox2itemdesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RichTextBox2itemdesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2itemdesc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RichTextBox2itemdesc.Location = New System.Drawing.Point(1095, 298)
        Me.RichTextBox2itemdesc.Name = "RichTextBox2itemdesc"
        Me.RichTextBox2itemdesc.Size = New System.Drawing.Size(238, 82)
        Me.RichTextBox2itemdesc.TabIndex = 1705
        Me.RichTextBox2itemdesc.Text = "Item Description :"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Red
        Me.Label116.Location = New System.Drawing.Point(1116, 626)
        Me.Label116.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(107, 20)
        Me.Label116.TabIndex = 1707
        Me.Label116.Text = "Dues Amount"
        '
        'txtdusesamt
        '
        Me.txtdusesamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtdusesamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdusesamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdusesamt.ForeColor = System.Drawing.Color.Red
        Me.txtdusesamt.Location = New System.Drawing.Point(1097, 648)
        Me.txtdusesamt.Margin = New System.Windows.Forms.Padding(4)
        Me.txtdusesamt.Name = "txtdusesamt"
        Me.txtdusesamt.ReadOnly = True
        Me.txtdusesamt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtdusesamt.Size = New System.Drawing.Size(133, 19)
        Me.txtdusesamt.TabIndex = 1706
        Me.txtdusesamt.TabStop = False
        Me.txtdusesamt.Text = "0.00"
        Me.txtdusesamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox8.Controls.Add(Me.Label125)
        Me.GroupBox8.Controls.Add(Me.Label124)
        Me.GroupBox8.Controls.Add(Me.Label123)
        Me.GroupBox8.Controls.Add(Me.Label122)
        Me.GroupBox8.Controls.Add(Me.Label121)
        Me.GroupBox8.Controls.Add(Me.Label120)
        Me.GroupBox8.Controls.Add(Me.Label119)
        Me.GroupBox8.Controls.Add(Me.Label118)
        Me.GroupBox8.Controls.Add(Me.Label117)
        Me.GroupBox8.Controls.Add(Me.Label115)
        Me.GroupBox8.Location = New System.Drawing.Point(3, 185)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(1088, 27)
        Me.GroupBox8.TabIndex = 1708
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "."
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Black
        Me.Label125.Location = New System.Drawing.Point(987, 5)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(80, 19)
        Me.Label125.TabIndex = 39
        Me.Label125.Text = "AMOUNT"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.Black
        Me.Label124.Location = New System.Drawing.Point(908, 5)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(58, 19)
        Me.Label124.TabIndex = 38
        Me.Label124.Text = "TAX %"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.Black
        Me.Label123.Location = New System.Drawing.Point(828, 6)
        Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(73, 19)
        Me.Label123.TabIndex = 37
        Me.Label123.Text = "DIS AMT"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Black
        Me.Label122.Location = New System.Drawing.Point(770, 5)
        Me.Label122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(49, 19)
        Me.Label122.TabIndex = 36
        Me.Label122.Text = "DIS%"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Black
        Me.Label121.Location = New System.Drawing.Point(719, 5)
        Me.Label121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(41, 19)
        Me.Label121.TabIndex = 35
        Me.Label121.Text = "QTY"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Black
        Me.Label120.Location = New System.Drawing.Point(637, 5)
        Me.Label120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(48, 19)
        Me.Label120.TabIndex = 34
        Me.Label120.Text = "RATE"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(558, 5)
        Me.Label119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(45, 19)
        Me.Label119.TabIndex = 33
        Me.Label119.Text = "MRP"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(480, 5)
        Me.Label118.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(61, 19)
        Me.Label118.TabIndex = 32
        Me.Label118.Text = "BATCH"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Black
        Me.Label117.Location = New System.Drawing.Point(386, 6)
        Me.Label117.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(87, 19)
        Me.Label117.TabIndex = 31
        Me.Label117.Text = "BARCODE"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Black
        Me.Label115.Location = New System.Drawing.Point(5, 5)
        Me.Label115.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(86, 19)
        Me.Label115.TabIndex = 30
        Me.Label115.Text = "PRODUCT"
        '
        'DataGridView4mobbilldues
        '
        Me.DataGridView4mobbilldues.AllowUserToAddRows = False
        Me.DataGridView4mobbilldues.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DataGridView4mobbilldues.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle61.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle61.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle61.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle61.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle61.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4mobbilldues.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle61
        Me.DataGridView4mobbilldues.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4mobbilldues.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.Column39, Me.Column40, Me.Column44, Me.Column41, Me.Column42, Me.Column43, Me.Column45})
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle62.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle62.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle62.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle62.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle62.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView4mobbilldues.DefaultCellStyle = DataGridViewCellStyle62
        Me.DataGridView4mobbilldues.Location = New System.Drawing.Point(1097, 185)
        Me.DataGridView4mobbilldues.Name = "DataGridView4mobbilldues"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle63.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle63.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle63.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle63.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle63.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4mobbilldues.RowHeadersDefaultCellStyle = DataGridViewCellStyle63
        Me.DataGridView4mobbilldues.RowHeadersVisible = False
        Me.DataGridView4mobbilldues.Size = New System.Drawing.Size(266, 109)
        Me.DataGridView4mobbilldues.TabIndex = 1709
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Inv No"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 65
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Dues"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 61
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Bill Amt"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 90
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Paid Amt"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'Column39
        '
        Me.Column39.HeaderText = "Paid Cash"
        Me.Column39.Name = "Column39"
        '
        'Column40
        '
        Me.Column40.HeaderText = "Paid Online"
        Me.Column40.Name = "Column40"
        '
        'Column44
        '
        Me.Column44.HeaderText = "Receive By A/c"
        Me.Column44.Name = "Column44"
        Me.Column44.Width = 111
        '
        'Column41
        '
        Me.Column41.HeaderText = "Receipt Details"
        Me.Column41.Name = "Column41"
        Me.Column41.Width = 251
        '
        'Column42
        '
        Me.Column42.HeaderText = "No of Days"
        Me.Column42.Name = "Column42"
        '
        'Column43
        '
        Me.Column43.HeaderText = "Sale W/E"
        Me.Column43.Name = "Column43"
        '
        'Column45
        '
        Me.Column45.HeaderText = "Account Name"
        Me.Column45.Name = "Column45"
        Me.Column45.Width = 121
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckBox6.Location = New System.Drawing.Point(678, 583)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(68, 34)
        Me.CheckBox6.TabIndex = 1710
        Me.CheckBox6.Text = "Self" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Format."
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(3, 610)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(49, 32)
        Me.Button8.TabIndex = 1711
        Me.Button8.Text = "Stock" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maintain"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'salewhosaleposjms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LavenderBlush
        Me.ClientSize = New System.Drawing.Size(1370, 749)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.GroupBox7batchdetails)
        Me.Controls.Add(Me.cmbformatname)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.DataGridView4mobbilldues)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.txtdusesamt)
        Me.Controls.Add(Me.RichTextBox2itemdesc)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.RichTextBox2shipto)
        Me.Controls.Add(Me.lblnoofitem)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.chkpack1)
        Me.Controls.Add(Me.chkitemsearchtype)
        Me.Controls.Add(Me.cmbitemsearch)
        Me.Controls.Add(Me.txtrounded)
        Me.Controls.Add(Me.ckhroundedoff)
        Me.Controls.Add(Me.txtbarcodeno)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.GroupBox7itemgride)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.chkbarcodebill)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.txtaddless)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.txttaxamtfooter)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.txtdisfooter)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.txtamountfooter)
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
        Me.Controls.Add(Me.DataGridView1sale)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "salewhosaleposjms"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sale ( Point of Sale ) ( LANDAVEL )"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DataGridView1sale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox7item.ResumeLayout(False)
        Me.GroupBox7item.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4posgride, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4batch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7batchdetails.ResumeLayout(False)
        Me.GroupBox7batchdetails.PerformLayout()
        Me.GroupBox7itemgride.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.DataGridView4mobbilldues, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
