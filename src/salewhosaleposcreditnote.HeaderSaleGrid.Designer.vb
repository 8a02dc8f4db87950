Partial Class salewhosaleposcreditnote
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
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
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'txtaddress1
        '
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtaddress1.Size = New System.Drawing.Size(412, 26)
        Me.txtaddress1.TabIndex = 4
        Me.txtaddress1.TabStop = False
        Me.txtaddress1.Text = "-"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(6, 64)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(73, 21)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "Address"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(112, 35)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(12, 19)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = ":"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(7, 35)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 19)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Account Name"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(112, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(12, 19)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = ":"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(6, 8)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 21)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Inv No/Bill"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.Color.Maroon
        Me.CheckBox3.Location = New System.Drawing.Point(903, 60)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(178, 19)
        Me.CheckBox3.TabIndex = 230
        Me.CheckBox3.Text = "Check To Search Item .."
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'DateTimePicker3entry
        '
        Me.DateTimePicker3entry.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker3entry.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3entry.Location = New System.Drawing.Point(955, 10)
        Me.DateTimePicker3entry.Margin = New System.Windows.Forms.Padding(6)
        Me.DateTimePicker3entry.Name = "DateTimePicker3entry"
        Me.DateTimePicker3entry.Size = New System.Drawing.Size(127, 24)
        Me.DateTimePicker3entry.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(897, 13)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 19)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "DATE :"
        '
        'btndel
        '
        Me.btndel.Location = New System.Drawing.Point(821, 584)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(69, 30)
        Me.btndel.TabIndex = 3
        Me.btndel.Text = "&Delete ...."
        Me.btndel.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(889, 584)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(66, 30)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "&Back ...."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(954, 584)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(74, 30)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "&Update"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(1027, 584)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(66, 30)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "&Save ...."
        Me.Button4.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.Maroon
        Me.CheckBox2.Location = New System.Drawing.Point(1097, 5)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(164, 20)
        Me.CheckBox2.TabIndex = 65
        Me.CheckBox2.Text = "Show Bill  Short Key"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'DataGridView1sale
        '
        Me.DataGridView1sale.AllowUserToAddRows = False
        Me.DataGridView1sale.BackgroundColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1sale.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1sale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1sale.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column13, Me.Column14, Me.Column15, Me.Column16, Me.Column17, Me.Column24, Me.Column25, Me.Column26, Me.Column27, Me.Column1, Me.Column2, Me.Column18, Me.Column20, Me.Column36, Me.Column37, Me.Column48, Me.Column49})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1sale.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1sale.Location = New System.Drawing.Point(3, 241)
        Me.DataGridView1sale.Name = "DataGridView1sale"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1sale.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1sale.RowHeadersVisible = False
        Me.DataGridView1sale.Size = New System.Drawing.Size(1089, 342)
        Me.DataGridView1sale.TabIndex = 219
        '
        'Column8
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column8.Frozen = True
        Me.Column8.HeaderText = "Product Name"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 474
        '
        'Column9
        '
        Me.Column9.HeaderText = "Batch No"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Width = 80
        '
        'Column10
        '
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column10.HeaderText = "Mrp rate"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 80
        '
        'Column11
        '
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column11.HeaderText = "Sale rate"
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 80
        '
        'Column13
        '
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column13.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column13.HeaderText = "Qty"
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 50
        '
        'Column14
        '
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column14.HeaderText = "Dis %"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 60
        '
        'Column15
        '
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column15.HeaderText = "Dis Amt"
        Me.Column15.Name = "Column15"
        Me.Column15.Width = 80
        '
        'Column16
        '
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column16.HeaderText = "Tax%"
        Me.Column16.Name = "Column16"
        Me.Column16.Width = 80
        '
        'Column17
        '
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column17.HeaderText = "Amount"
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        '
        'Column24
        '
        Me.Column24.HeaderText = "Dis Amt"
        Me.Column24.Name = "Column24"
        Me.Column24.ReadOnly = True
        '
        'Column25
        '
        Me.Column25.HeaderText = "Taxable Amt"
        Me.Column25.Name = "Column25"
        Me.Column25.ReadOnly = True
        '
        'Column26
        '
        Me.Column26.HeaderText = "Tax Amt"
        Me.Column26.Name = "Column26"
        Me.Column26.ReadOnly = True
        '
        'Column27
        '
        Me.Column27.HeaderText = "Net Amt"
        Me.Column27.Name = "Column27"
        Me.Column27.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.HeaderText = "itrm Details"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 200
        '
        'Column2
        '
        Me.Column2.HeaderText = "Free"
        Me.Column2.Name = "Column2"
        '
        'Column18
        '
        Me.Column18.HeaderText = "Case/Box - Pcs"
        Me.Column18.Name = "Column18"
        Me.Column18.Width = 121
        '
        'Column20
        '
        DataGridViewCellStyle12.Format = "MM-yyyy"
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column20.HeaderText = "Exp.Date"
        Me.Column20.Name = "Column20"
        '
        'Column36
        '
        Me.Column36.HeaderText = "Series"
        Me.Column36.Name = "Column36"
        '
        'Column37
        '
        Me.Column37.HeaderText = "Total Amount"
        Me.Column37.Name = "Column37"
        '
        'Column48
        '
        Me.Column48.HeaderText = "Godwn/Branch"
        Me.Column48.Name = "Column48"
        Me.Column48.Width = 151
        '
        'Column49
        '
        Me.Column49.HeaderText = "Actual Rate"
        Me.Column49.Name = "Column49"
        '
        'txtproductname
        '
        Me.txtproductname.BackColor = System.Drawing.Color.White
        Me.txtproductname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproductname.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtproductname.Location = New System.Drawing.Point(3, 213)
        Me.txtproductname.Margin = New System.Windows.Forms.Padding(4)
        Me.txtproductname.Name = "txtproductname"
        Me.txtproductname.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtproductname.Size = New System.Drawing.Size(383, 29)
        Me.txtproductname.TabIndex = 65
        Me.txtproductname.TabStop = False
        '
        'txtbatchno
        '
        Me.txtbatchno.BackColor = System.Drawing.Color.White
        Me.txtbatchno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbatchno.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbatchno.Location = New System.Drawing.Point(479, 213)
        Me.txtbatchno.Margin = New System.Windows.Forms.Padding(4)
        Me.txtbatchno.Name = "txtbatchno"
        Me.txtbatchno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtbatchno.Size = New System.Drawing.Size(79, 29)
        Me.txtbatchno.TabIndex = 220
        Me.txtbatchno.TabStop = False
        Me.txtbatchno.Text = "-"
        '
        'txtmrp
        '
        Me.txtmrp.BackColor = System.Drawing.Color.White
        Me.txtmrp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmrp.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmrp.Location = New System.Drawing.Point(559, 213)
        Me.txtmrp.Margin = New System.Windows.Forms.Padding(4)
        Me.txtmrp.Name = "txtmrp"
        Me.txtmrp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtmrp.Size = New System.Drawing.Size(79, 29)
        Me.txtmrp.TabIndex = 221
        Me.txtmrp.TabStop = False
        Me.txtmrp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtsalerate
        '
        Me.txtsalerate.BackColor = System.Drawing.Color.White
        Me.txtsalerate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtsalerate.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsalerate.Location = New System.Drawing.Point(639, 213)
        Me.txtsalerate.Margin = New System.Windows.Forms.Padding(4)
        Me.txtsalerate.Name = "txtsalerate"
        Me.txtsalerate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtsalerate.Size = New System.Drawing.Size(79, 29)
        Me.txtsalerate.TabIndex = 222
        Me.txtsalerate.TabStop = False
        Me.txtsalerate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtqty
        '
        Me.txtqty.BackColor = System.Drawing.Color.White
        Me.txtqty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtqty.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtqty.Location = New System.Drawing.Point(719, 213)
        Me.txtqty.Margin = New System.Windows.Forms.Padding(4)
        Me.txtqty.Name = "txtqty"
        Me.txtqty.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtqty.Size = New System.Drawing.Size(49, 29)
        Me.txtqty.TabIndex = 223
        Me.txtqty.TabStop = False
        '
        'txtdisper
        '
        Me.txtdisper.BackColor = System.Drawing.Color.White
        Me.txtdisper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdisper.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdisper.Location = New System.Drawing.Point(769, 213)
        Me.txtdisper.Margin = New System.Windows.Forms.Padding(4)
        Me.txtdisper.Name = "txtdisper"
        Me.txtdisper.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtdisper.Size = New System.Drawing.Size(59, 29)
        Me.txtdisper.TabIndex = 224
        Me.txtdisper.TabStop = False
        Me.txtdisper.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtdisamt
        '
        Me.txtdisamt.BackColor = System.Drawing.Color.White
        Me.txtdisamt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdisamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdisamt.Location = New System.Drawing.Point(829, 213)
        Me.txtdisamt.Margin = New System.Windows.Forms.Padding(4)
        Me.txtdisamt.Name = "txtdisamt"
        Me.txtdisamt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtdisamt.Size = New System.Drawing.Size(79, 29)
        Me.txtdisamt.TabIndex = 225
        Me.txtdisamt.TabStop = False
        Me.txtdisamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txttaxper
        '
        Me.txttaxper.BackColor = System.Drawing.Color.White
        Me.txttaxper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttaxper.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttaxper.Location = New System.Drawing.Point(909, 213)
        Me.txttaxper.Margin = New System.Windows.Forms.Padding(4)
        Me.txttaxper.Name = "txttaxper"
        Me.txttaxper.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txttaxper.Size = New System.Drawing.Size(79, 29)
        Me.txttaxper.TabIndex = 226
        Me.txttaxper.TabStop = False
        Me.txttaxper.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtamount
        '
        Me.txtamount.BackColor = System.Drawing.Color.White
        Me.txtamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtamount.Location = New System.Drawing.Point(989, 213)
        Me.txtamount.Margin = New System.Windows.Forms.Padding(4)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.ReadOnly = True
        Me.txtamount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtamount.Size = New System.Drawing.Size(65, 29)
        Me.txtamount.TabIndex = 227
        Me.txtamount.TabStop = False
        Me.txtamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(1054, 213)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(41, 28)
        Me.Button6.TabIndex = 228
        Me.Button6.Text = "&Add ...."
        Me.Button6.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.Column21, Me.Column22, Me.Column23, Me.Column3, Me.Column19, Me.Column38})
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView3.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView3.Location = New System.Drawing.Point(4, 242)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.Size = New System.Drawing.Size(1086, 295)
        Me.DataGridView3.TabIndex = 229
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn5.HeaderText = "Product Name ( F2 Item Wise , F6 Barcode Wise )"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 350
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn9.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Group - Barcode"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 171
        '
        'Column21
        '
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column21.DefaultCellStyle = DataGridViewCellStyle18
        Me.Column21.HeaderText = "Sale Rate"
        Me.Column21.Name = "Column21"
        Me.Column21.ReadOnly = True
        '
        'Column22
        '
        Me.Column22.HeaderText = "Pur Rate"
        Me.Column22.Name = "Column22"
        Me.Column22.ReadOnly = True
        Me.Column22.Width = 70
        '
        'Column23
        '
        Me.Column23.HeaderText = "Tax%"
        Me.Column23.Name = "Column23"
        Me.Column23.ReadOnly = True
        Me.Column23.Width = 70
        '
        'Column3
        '
        Me.Column3.HeaderText = "Per C/s"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 70
        '
        'Column19
        '
        Me.Column19.HeaderText = "Unit"
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        Me.Column19.Width = 60
        '
        'Column38
        '
        Me.Column38.HeaderText = "Mrp"
        Me.Column38.Name = "Column38"
        Me.Column38.ReadOnly = True
        Me.Column38.Width = 80
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Maroon
        Me.Label40.Location = New System.Drawing.Point(1092, 420)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(63, 18)
        Me.Label40.TabIndex = 232
        Me.Label40.Text = "Amount "
        '
        'txtamountfooter
        '
        Me.txtamountfooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtamountfooter.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtamountfooter.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtamountfooter.Location = New System.Drawing.Point(1159, 421)
        Me.txtamountfooter.Margin = New System.Windows.Forms.Padding(4)
        Me.txtamountfooter.Name = "txtamountfooter"
        Me.txtamountfooter.ReadOnly = True
        Me.txtamountfooter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtamountfooter.Size = New System.Drawing.Size(75, 17)
        Me.txtamountfooter.TabIndex = 231
        Me.txtamountfooter.TabStop = False
        Me.txtamountfooter.Text = "0"
        Me.txtamountfooter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Maroon
        Me.Label41.Location = New System.Drawing.Point(1092, 440)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(64, 18)
        Me.Label41.TabIndex = 234
        Me.Label41.Text = "Dis Amt "
        '
        'txtdisfooter
        '
        Me.txtdisfooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtdisfooter.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtdisfooter.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdisfooter.Location = New System.Drawing.Point(1159, 441)
        Me.txtdisfooter.Margin = New System.Windows.Forms.Padding(4)
        Me.txtdisfooter.Name = "txtdisfooter"
        Me.txtdisfooter.ReadOnly = True
        Me.txtdisfooter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtdisfooter.Size = New System.Drawing.Size(76, 17)
        Me.txtdisfooter.TabIndex = 233
        Me.txtdisfooter.TabStop = False
        Me.txtdisfooter.Text = "0"
        Me.txtdisfooter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Maroon
        Me.Label42.Location = New System.Drawing.Point(1092, 462)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(66, 18)
        Me.Label42.TabIndex = 236
        Me.Label42.Text = "Tax Amt "
        '
        'txttaxamtfooter
        '
        Me.txttaxamtfooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txttaxamtfooter.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttaxamtfooter.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttaxamtfooter.Location = New System.Drawing.Point(1159, 461)
        Me.txttaxamtfooter.Margin = New System.Windows.Forms.Padding(4)
        Me.txttaxamtfooter.Name = "txttaxamtfooter"
        Me.txttaxamtfooter.ReadOnly = True
        Me.txttaxamtfooter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txttaxamtfooter.Size = New System.Drawing.Size(76, 17)
        Me.txttaxamtfooter.TabIndex = 235
        Me.txttaxamtfooter.TabStop = False
        Me.txttaxamtfooter.Text = "0"
        Me.txttaxamtfooter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Maroon
        Me.Label43.Location = New System.Drawing.Point(1092, 480)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(69, 18)
        Me.Label43.TabIndex = 238
        Me.Label43.Text = "Add/Less"
        '
        'txtaddless
        '
        Me.txtaddless.BackColor = System.Drawing.Color.White
        Me.txtaddless.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddless.Location = New System.Drawing.Point(1159, 480)
        Me.txtaddless.Margin = New System.Windows.Forms.Padding(4)
        Me.txtaddless.Name = "txtaddless"
        Me.txtaddless.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtaddless.Size = New System.Drawing.Size(77, 21)
        Me.txtaddless.TabIndex = 237
        Me.txtaddless.TabStop = False
        Me.txtaddless.Text = "0"
        Me.txtaddless.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtrounded
        '
        Me.txtrounded.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtrounded.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtrounded.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrounded.Location = New System.Drawing.Point(1160, 503)
        Me.txtrounded.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrounded.Name = "txtrounded"
        Me.txtrounded.ReadOnly = True
        Me.txtrounded.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtrounded.Size = New System.Drawing.Size(75, 17)
        Me.txtrounded.TabIndex = 239
        Me.txtrounded.TabStop = False
        Me.txtrounded.Text = "0"
        Me.txtrounded.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(17, 10)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(110, 24)
        Me.Label45.TabIndex = 242
        Me.Label45.Text = "Net Amount"
        '
        'txtnetamt
        '
        Me.txtnetamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtnetamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtnetamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnetamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtnetamt.Location = New System.Drawing.Point(4, 38)
        Me.txtnetamt.Margin = New System.Windows.Forms.Padding(4)
        Me.txtnetamt.Name = "txtnetamt"
        Me.txtnetamt.ReadOnly = True
        Me.txtnetamt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtnetamt.Size = New System.Drawing.Size(133, 22)
        Me.txtnetamt.TabIndex = 241
        Me.txtnetamt.TabStop = False
        Me.txtnetamt.Text = "0.00"
        Me.txtnetamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ckhqrcodebilldetails)
        Me.GroupBox5.Controls.Add(Me.ckhqrcode)
        Me.GroupBox5.Controls.Add(Me.CheckBox1)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.txtinvno)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Location = New System.Drawing.Point(1095, 617)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(139, 90)
        Me.GroupBox5.TabIndex = 243
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Sale Details"
        '
        'ckhqrcodebilldetails
        '
        Me.ckhqrcodebilldetails.AutoSize = True
        Me.ckhqrcodebilldetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckhqrcodebilldetails.ForeColor = System.Drawing.Color.Maroon
        Me.ckhqrcodebilldetails.Location = New System.Drawing.Point(70, 36)
        Me.ckhqrcodebilldetails.Name = "ckhqrcodebilldetails"
        Me.ckhqrcodebilldetails.Size = New System.Drawing.Size(53, 17)
        Me.ckhqrcodebilldetails.TabIndex = 250
        Me.ckhqrcodebilldetails.Text = "Qr Bill"
        Me.ckhqrcodebilldetails.UseVisualStyleBackColor = True
        '
        'ckhqrcode
        '
        Me.ckhqrcode.AutoSize = True
        Me.ckhqrcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckhqrcode.ForeColor = System.Drawing.Color.Maroon
        Me.ckhqrcode.Location = New System.Drawing.Point(70, 18)
        Me.ckhqrcode.Name = "ckhqrcode"
        Me.ckhqrcode.Size = New System.Drawing.Size(65, 17)
        Me.ckhqrcode.TabIndex = 249
        Me.ckhqrcode.Text = "Qr Code"
        Me.ckhqrcode.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Maroon
        Me.CheckBox1.Location = New System.Drawing.Point(6, 16)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(69, 19)
        Me.CheckBox1.TabIndex = 248
        Me.CheckBox1.Text = "Check "
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(10, 65)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(36, 13)
        Me.Label48.TabIndex = 5
        Me.Label48.Text = "inv no"
        '
        'txtinvno
        '
        Me.txtinvno.Location = New System.Drawing.Point(85, 62)
        Me.txtinvno.Name = "txtinvno"
        Me.txtinvno.Size = New System.Drawing.Size(50, 20)
        Me.txtinvno.TabIndex = 4
        Me.txtinvno.Text = "0"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(10, 49)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(36, 13)
        Me.Label47.TabIndex = 3
        Me.Label47.Text = "Series"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.ForeColor = System.Drawing.Color.Maroon
        Me.CheckBox4.Location = New System.Drawing.Point(56, 588)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(143, 19)
        Me.CheckBox4.TabIndex = 244
        Me.CheckBox4.Text = "Item Details & Desc"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label17.Location = New System.Drawing.Point(379, 4)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(246, 21)
        Me.Label17.TabIndex = 70
        Me.Label17.Text = "    Welcome To Point of Sale    "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(198, 587)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(481, 17)
        Me.Label4.TabIndex = 231
        Me.Label4.Text = "F3 : New , F4 : Update F5 : Refresh , Account Dues : F6 , Item History : F7"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupBox7item)
        Me.GroupBox4.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox4.Controls.Add(Me.lblupdate)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.lblcreditlimit)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.lblpostname)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.lblrealtimebal)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.lblbillingon)
        Me.GroupBox4.Controls.Add(Me.lblpanno)
        Me.GroupBox4.Controls.Add(Me.lblemaiid)
        Me.GroupBox4.Controls.Add(Me.Label7)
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
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label19)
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
        Me.GroupBox4.Location = New System.Drawing.Point(2, 615)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1091, 92)
        Me.GroupBox4.TabIndex = 245
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Account Name Basic Info"
        '
        'GroupBox7item
        '
        Me.GroupBox7item.BackColor = System.Drawing.Color.Gray
        Me.GroupBox7item.Controls.Add(Me.lblstocktotal)
        Me.GroupBox7item.Controls.Add(Me.Label104)
        Me.GroupBox7item.Controls.Add(Me.cmbcolourstock)
        Me.GroupBox7item.Controls.Add(Me.Label70)
        Me.GroupBox7item.Controls.Add(Me.lblmrp)
        Me.GroupBox7item.Controls.Add(Me.Label65)
        Me.GroupBox7item.Controls.Add(Me.Label66)
        Me.GroupBox7item.Controls.Add(Me.lblrealtimestock)
        Me.GroupBox7item.Controls.Add(Me.Label67)
        Me.GroupBox7item.Controls.Add(Me.Label68)
        Me.GroupBox7item.Controls.Add(Me.lblminqty)
        Me.GroupBox7item.Controls.Add(Me.Label69)
        Me.GroupBox7item.Controls.Add(Me.Label71)
        Me.GroupBox7item.Controls.Add(Me.lblscheme)
        Me.GroupBox7item.Controls.Add(Me.Label72)
        Me.GroupBox7item.Controls.Add(Me.lblrackno)
        Me.GroupBox7item.Controls.Add(Me.Label73)
        Me.GroupBox7item.Controls.Add(Me.Label74)
        Me.GroupBox7item.Controls.Add(Me.Label75)
        Me.GroupBox7item.Controls.Add(Me.Label76)
        Me.GroupBox7item.Controls.Add(Me.Label77)
        Me.GroupBox7item.Controls.Add(Me.Label78)
        Me.GroupBox7item.Controls.Add(Me.lblconvpack)
        Me.GroupBox7item.Controls.Add(Me.lblperbox)
        Me.GroupBox7item.Controls.Add(Me.lblbarcode)
        Me.GroupBox7item.Controls.Add(Me.Label79)
        Me.GroupBox7item.Controls.Add(Me.Label80)
        Me.GroupBox7item.Controls.Add(Me.Label81)
        Me.GroupBox7item.Controls.Add(Me.Label82)
        Me.GroupBox7item.Controls.Add(Me.Label83)
        Me.GroupBox7item.Controls.Add(Me.Label84)
        Me.GroupBox7item.Controls.Add(Me.lblprofitper)
        Me.GroupBox7item.Controls.Add(Me.lblsalerate)
        Me.GroupBox7item.Controls.Add(Me.lblpurrate)
        Me.GroupBox7item.Controls.Add(Me.Label85)
        Me.GroupBox7item.Controls.Add(Me.Label86)
        Me.GroupBox7item.Controls.Add(Me.Label87)
        Me.GroupBox7item.Controls.Add(Me.Label88)
        Me.GroupBox7item.Controls.Add(Me.Label89)
        Me.GroupBox7item.Controls.Add(Me.Label90)
        Me.GroupBox7item.Controls.Add(Me.lblsalt)
        Me.GroupBox7item.Controls.Add(Me.lblgstper)
        Me.GroupBox7item.Controls.Add(Me.lblhsncode)
        Me.GroupBox7item.Controls.Add(Me.Label91)
        Me.GroupBox7item.Controls.Add(Me.Label92)
        Me.GroupBox7item.Controls.Add(Me.Label93)
        Me.GroupBox7item.Controls.Add(Me.Label94)
        Me.GroupBox7item.Controls.Add(Me.Label102)
        Me.GroupBox7item.Controls.Add(Me.Label103)
        Me.GroupBox7item.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7item.Location = New System.Drawing.Point(0, 9)
        Me.GroupBox7item.Name = "GroupBox7item"
        Me.GroupBox7item.Size = New System.Drawing.Size(979, 82)
        Me.GroupBox7item.TabIndex = 253
        Me.GroupBox7item.TabStop = False
        Me.GroupBox7item.Text = "Item Basic Info"
        '
        'lblstocktotal
        '
        Me.lblstocktotal.AutoSize = True
        Me.lblstocktotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblstocktotal.ForeColor = System.Drawing.Color.White
        Me.lblstocktotal.Location = New System.Drawing.Point(935, 37)
        Me.lblstocktotal.Name = "lblstocktotal"
        Me.lblstocktotal.Size = New System.Drawing.Size(15, 16)
        Me.lblstocktotal.TabIndex = 748
        Me.lblstocktotal.Text = "0"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.White
        Me.Label104.Location = New System.Drawing.Point(856, 38)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(76, 16)
        Me.Label104.TabIndex = 747
        Me.Label104.Text = "Total Stock"
        '
        'cmbcolourstock
        '
        Me.cmbcolourstock.BackColor = System.Drawing.Color.White
        Me.cmbcolourstock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbcolourstock.ForeColor = System.Drawing.Color.Maroon
        Me.cmbcolourstock.FormattingEnabled = True
        Me.cmbcolourstock.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbcolourstock.Location = New System.Drawing.Point(226, 56)
        Me.cmbcolourstock.Margin = New System.Windows.Forms.Padding(2)
        Me.cmbcolourstock.Name = "cmbcolourstock"
        Me.cmbcolourstock.Size = New System.Drawing.Size(55, 21)
        Me.cmbcolourstock.TabIndex = 746
        Me.cmbcolourstock.Text = "Y"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(158, 38)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(126, 16)
        Me.Label70.TabIndex = 745
        Me.Label70.Text = "Show Colour Stock :"
        '
        'lblmrp
        '
        Me.lblmrp.AutoSize = True
        Me.lblmrp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmrp.ForeColor = System.Drawing.Color.White
        Me.lblmrp.Location = New System.Drawing.Point(234, 16)
        Me.lblmrp.Name = "lblmrp"
        Me.lblmrp.Size = New System.Drawing.Size(12, 16)
        Me.lblmrp.TabIndex = 51
        Me.lblmrp.Text = "-"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(220, 16)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(11, 16)
        Me.Label65.TabIndex = 50
        Me.Label65.Text = ":"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(158, 16)
        Me.Label66.Name = "Label66"
    End Sub
End Class
