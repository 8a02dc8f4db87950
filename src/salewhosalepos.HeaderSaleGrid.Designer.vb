Partial Class salewhosalepos
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        txtaddress2.Size = New System.Drawing.Size(412, 26)
        txtaddress2.TabIndex = 70
        txtaddress2.TabStop = False
        txtaddress2.Text = "-"
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label49.ForeColor = System.Drawing.Color.Blue
        Label49.Location = New System.Drawing.Point(897, 36)
        Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(45, 19)
        Label49.TabIndex = 69
        Label49.Text = "Time :"
        '
        'txttime
        '
        txttime.BackColor = System.Drawing.Color.White
        txttime.BorderStyle = System.Windows.Forms.BorderStyle.None
        txttime.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txttime.Location = New System.Drawing.Point(957, 36)
        txttime.Margin = New System.Windows.Forms.Padding(4)
        txttime.Name = "txttime"
        txttime.ReadOnly = True
        txttime.RightToLeft = System.Windows.Forms.RightToLeft.No
        txttime.Size = New System.Drawing.Size(68, 17)
        txttime.TabIndex = 20
        txttime.TabStop = False
        txttime.Text = "0.0.0"
        '
        'txtmobileno
        '
        txtmobileno.BackColor = System.Drawing.Color.White
        txtmobileno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtmobileno.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtmobileno.Location = New System.Drawing.Point(129, 115)
        txtmobileno.Margin = New System.Windows.Forms.Padding(4)
        txtmobileno.Name = "txtmobileno"
        txtmobileno.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtmobileno.Size = New System.Drawing.Size(126, 26)
        txtmobileno.TabIndex = 5
        txtmobileno.TabStop = False
        txtmobileno.Text = "0"
        '
        'txtentryno
        '
        txtentryno.BackColor = System.Drawing.Color.White
        txtentryno.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtentryno.Location = New System.Drawing.Point(128, 7)
        txtentryno.Name = "txtentryno"
        txtentryno.Size = New System.Drawing.Size(71, 24)
        txtentryno.TabIndex = 0
        txtentryno.Text = "0"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = System.Drawing.Color.Blue
        Label10.Location = New System.Drawing.Point(112, 64)
        Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(12, 19)
        Label10.TabIndex = 34
        Label10.Text = ":"
        '
        'txtaddress1
        '
        txtaddress1.BackColor = System.Drawing.Color.White
        txtaddress1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtaddress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtaddress1.Location = New System.Drawing.Point(129, 61)
        txtaddress1.Margin = New System.Windows.Forms.Padding(4)
        txtaddress1.Name = "txtaddress1"
        txtaddress1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtaddress1.Size = New System.Drawing.Size(412, 26)
        txtaddress1.TabIndex = 4
        txtaddress1.TabStop = False
        txtaddress1.Text = "-"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.Blue
        Label11.Location = New System.Drawing.Point(6, 64)
        Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(73, 21)
        Label11.TabIndex = 32
        Label11.Text = "Address"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.Color.Blue
        Label8.Location = New System.Drawing.Point(112, 35)
        Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(12, 19)
        Label8.TabIndex = 31
        Label8.Text = ":"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.ForeColor = System.Drawing.Color.Blue
        Label9.Location = New System.Drawing.Point(7, 35)
        Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(110, 19)
        Label9.TabIndex = 29
        Label9.Text = "Account Name"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.Blue
        Label1.Location = New System.Drawing.Point(112, 9)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(12, 19)
        Label1.TabIndex = 22
        Label1.Text = ":"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.Color.Blue
        Label5.Location = New System.Drawing.Point(6, 8)
        Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(91, 21)
        Label5.TabIndex = 20
        Label5.Text = "Inv No/Bill"
        '
        'CheckBox3
        '
        CheckBox3.AutoSize = True
        CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox3.ForeColor = System.Drawing.Color.Maroon
        CheckBox3.Location = New System.Drawing.Point(903, 57)
        CheckBox3.Name = "CheckBox3"
        CheckBox3.Size = New System.Drawing.Size(178, 19)
        CheckBox3.TabIndex = 230
        CheckBox3.Text = "Check To Search Item .."
        CheckBox3.UseVisualStyleBackColor = True
        '
        'DateTimePicker3entry
        '
        DateTimePicker3entry.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimePicker3entry.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        DateTimePicker3entry.Location = New System.Drawing.Point(955, 10)
        DateTimePicker3entry.Margin = New System.Windows.Forms.Padding(6)
        DateTimePicker3entry.Name = "DateTimePicker3entry"
        DateTimePicker3entry.Size = New System.Drawing.Size(127, 24)
        DateTimePicker3entry.TabIndex = 6
        '
        'btndel
        '
        btndel.Location = New System.Drawing.Point(821, 584)
        btndel.Name = "btndel"
        btndel.Size = New System.Drawing.Size(69, 30)
        btndel.TabIndex = 3
        btndel.Text = "&Delete ...."
        btndel.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Button3.Location = New System.Drawing.Point(889, 584)
        Button3.Name = "Button3"
        Button3.Size = New System.Drawing.Size(66, 30)
        Button3.TabIndex = 2
        Button3.Text = "&Back ...."
        Button3.UseVisualStyleBackColor = True
        '
        'btnupdate
        '
        btnupdate.Location = New System.Drawing.Point(954, 584)
        btnupdate.Name = "btnupdate"
        btnupdate.Size = New System.Drawing.Size(74, 30)
        btnupdate.TabIndex = 1
        btnupdate.Text = "&Update"
        btnupdate.UseVisualStyleBackColor = True
        '
        'btnsave
        '
        btnsave.Location = New System.Drawing.Point(1027, 584)
        btnsave.Name = "btnsave"
        btnsave.Size = New System.Drawing.Size(66, 30)
        btnsave.TabIndex = 0
        btnsave.Text = "&Save ...."
        btnsave.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        CheckBox2.AutoSize = True
        CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox2.ForeColor = System.Drawing.Color.Maroon
        CheckBox2.Location = New System.Drawing.Point(1097, 5)
        CheckBox2.Name = "CheckBox2"
        CheckBox2.Size = New System.Drawing.Size(164, 20)
        CheckBox2.TabIndex = 65
        CheckBox2.Text = "Show Bill  Short Key"
        CheckBox2.UseVisualStyleBackColor = True
        '
        'DataGridView1sale
        '
        DataGridView1sale.AllowUserToAddRows = False
        DataGridView1sale.BackgroundColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView1sale.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        DataGridView1sale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView1sale.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Column8, Column9, Column10, Column11, Column13, Column14, Column15, Column16, Column17, Column24, Column25, Column26, Column27, Column1, Column2, Column18, Column20, Column36, Column37, Column48, Column49, Column51})
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView1sale.DefaultCellStyle = DataGridViewCellStyle15
        DataGridView1sale.Location = New System.Drawing.Point(3, 241)
        DataGridView1sale.Name = "DataGridView1sale"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView1sale.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        DataGridView1sale.RowHeadersVisible = False
        DataGridView1sale.Size = New System.Drawing.Size(1089, 342)
        DataGridView1sale.TabIndex = 219
        '
        'Column8
        '
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Column8.DefaultCellStyle = DataGridViewCellStyle17
        Column8.Frozen = True
        Column8.HeaderText = "Product Name"
        Column8.Name = "Column8"
        Column8.ReadOnly = True
        Column8.Width = 474
        '
        'Column9
        '
        Column9.HeaderText = "Batch No"
        Column9.Name = "Column9"
        Column9.ReadOnly = True
        Column9.Width = 80
        '
        'Column10
        '
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Column10.DefaultCellStyle = DataGridViewCellStyle18
        Column10.HeaderText = "Mrp rate"
        Column10.Name = "Column10"
        Column10.Width = 80
        '
        'Column11
        '
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Column11.DefaultCellStyle = DataGridViewCellStyle19
        Column11.HeaderText = "Sale rate"
        Column11.Name = "Column11"
        Column11.Width = 80
        '
        'Column13
        '
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Column13.DefaultCellStyle = DataGridViewCellStyle20
        Column13.HeaderText = "Qty"
        Column13.Name = "Column13"
        Column13.Width = 50
        '
        'Column14
        '
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Column14.DefaultCellStyle = DataGridViewCellStyle21
        Column14.HeaderText = "Dis %"
        Column14.Name = "Column14"
        Column14.Width = 60
        '
        'Column15
        '
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Column15.DefaultCellStyle = DataGridViewCellStyle22
        Column15.HeaderText = "Dis Amt"
        Column15.Name = "Column15"
        Column15.Width = 80
        '
        'Column16
        '
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Column16.DefaultCellStyle = DataGridViewCellStyle23
        Column16.HeaderText = "Tax%"
        Column16.Name = "Column16"
        Column16.Width = 80
        '
        'Column17
        '
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Column17.DefaultCellStyle = DataGridViewCellStyle24
        Column17.HeaderText = "Amount"
        Column17.Name = "Column17"
        Column17.ReadOnly = True
        '
        'Column24
        '
        Column24.HeaderText = "Dis Amt"
        Column24.Name = "Column24"
        Column24.ReadOnly = True
        '
        'Column25
        '
        Column25.HeaderText = "Taxable Amt"
        Column25.Name = "Column25"
        Column25.ReadOnly = True
        '
        'Column26
        '
        Column26.HeaderText = "Tax Amt"
        Column26.Name = "Column26"
        Column26.ReadOnly = True
        '
        'Column27
        '
        Column27.HeaderText = "Net Amt"
        Column27.Name = "Column27"
        Column27.ReadOnly = True
        '
        'Column1
        '
        Column1.HeaderText = "itrm Details"
        Column1.Name = "Column1"
        Column1.Width = 200
        '
        'Column2
        '
        Column2.HeaderText = "Free"
        Column2.Name = "Column2"
        '
        'Column18
        '
        Column18.HeaderText = "Case/Box - Pcs"
        Column18.Name = "Column18"
        Column18.Width = 121
        '
        'Column20
        '
        DataGridViewCellStyle25.Format = "MM-yyyy"
        Column20.DefaultCellStyle = DataGridViewCellStyle25
        Column20.HeaderText = "Exp.Date"
        Column20.Name = "Column20"
        '
        'Column36
        '
        Column36.HeaderText = "Series"
        Column36.Name = "Column36"
        '
        'Column37
        '
        Column37.HeaderText = "Total Amount"
        Column37.Name = "Column37"
        '
        'Column48
        '
        Column48.HeaderText = "Godwn/Branch"
        Column48.Name = "Column48"
        Column48.Width = 151
        '
        'Column49
        '
        Column49.HeaderText = "Actual Rate"
        Column49.Name = "Column49"
        '
        'Column51
        '
        Column51.HeaderText = "Asc No"
        Column51.Name = "Column51"
        '
        'txtproductname
        '
        txtproductname.BackColor = System.Drawing.Color.White
        txtproductname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtproductname.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtproductname.Location = New System.Drawing.Point(3, 213)
        txtproductname.Margin = New System.Windows.Forms.Padding(4)
        txtproductname.Name = "txtproductname"
        txtproductname.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtproductname.Size = New System.Drawing.Size(383, 29)
        txtproductname.TabIndex = 65
        txtproductname.TabStop = False
        '
        'txtbatchno
        '
        txtbatchno.BackColor = System.Drawing.Color.White
        txtbatchno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtbatchno.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtbatchno.Location = New System.Drawing.Point(479, 213)
        txtbatchno.Margin = New System.Windows.Forms.Padding(4)
        txtbatchno.Name = "txtbatchno"
        txtbatchno.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtbatchno.Size = New System.Drawing.Size(79, 29)
        txtbatchno.TabIndex = 220
        txtbatchno.TabStop = False
        txtbatchno.Text = "-"
        '
        'txtmrp
        '
        txtmrp.BackColor = System.Drawing.Color.White
        txtmrp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtmrp.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtmrp.Location = New System.Drawing.Point(559, 213)
        txtmrp.Margin = New System.Windows.Forms.Padding(4)
        txtmrp.Name = "txtmrp"
        txtmrp.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtmrp.Size = New System.Drawing.Size(79, 29)
        txtmrp.TabIndex = 221
        txtmrp.TabStop = False
        txtmrp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtsalerate
        '
        txtsalerate.BackColor = System.Drawing.Color.White
        txtsalerate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtsalerate.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtsalerate.Location = New System.Drawing.Point(639, 213)
        txtsalerate.Margin = New System.Windows.Forms.Padding(4)
        txtsalerate.Name = "txtsalerate"
        txtsalerate.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtsalerate.Size = New System.Drawing.Size(79, 29)
        txtsalerate.TabIndex = 222
        txtsalerate.TabStop = False
        txtsalerate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtqty
        '
        txtqty.BackColor = System.Drawing.Color.White
        txtqty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtqty.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtqty.Location = New System.Drawing.Point(719, 213)
        txtqty.Margin = New System.Windows.Forms.Padding(4)
        txtqty.Name = "txtqty"
        txtqty.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtqty.Size = New System.Drawing.Size(49, 29)
        txtqty.TabIndex = 223
        txtqty.TabStop = False
        '
        'txtdisper
        '
        txtdisper.BackColor = System.Drawing.Color.White
        txtdisper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtdisper.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtdisper.Location = New System.Drawing.Point(769, 213)
        txtdisper.Margin = New System.Windows.Forms.Padding(4)
        txtdisper.Name = "txtdisper"
        txtdisper.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtdisper.Size = New System.Drawing.Size(59, 29)
        txtdisper.TabIndex = 224
        txtdisper.TabStop = False
        txtdisper.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtdisamt
        '
        txtdisamt.BackColor = System.Drawing.Color.White
        txtdisamt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtdisamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtdisamt.Location = New System.Drawing.Point(829, 213)
        txtdisamt.Margin = New System.Windows.Forms.Padding(4)
        txtdisamt.Name = "txtdisamt"
        txtdisamt.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtdisamt.Size = New System.Drawing.Size(79, 29)
        txtdisamt.TabIndex = 225
        txtdisamt.TabStop = False
        txtdisamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txttaxper
        '
        txttaxper.BackColor = System.Drawing.Color.White
        txttaxper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txttaxper.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txttaxper.Location = New System.Drawing.Point(909, 213)
        txttaxper.Margin = New System.Windows.Forms.Padding(4)
        txttaxper.Name = "txttaxper"
        txttaxper.RightToLeft = System.Windows.Forms.RightToLeft.No
        txttaxper.Size = New System.Drawing.Size(79, 29)
        txttaxper.TabIndex = 226
        txttaxper.TabStop = False
        txttaxper.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtamount
        '
        txtamount.BackColor = System.Drawing.Color.White
        txtamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtamount.Location = New System.Drawing.Point(989, 213)
        txtamount.Margin = New System.Windows.Forms.Padding(4)
        txtamount.Name = "txtamount"
        txtamount.ReadOnly = True
        txtamount.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtamount.Size = New System.Drawing.Size(65, 29)
        txtamount.TabIndex = 227
        txtamount.TabStop = False
        txtamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button6
        '
        Button6.Location = New System.Drawing.Point(1054, 213)
        Button6.Name = "Button6"
        Button6.Size = New System.Drawing.Size(41, 28)
        Button6.TabIndex = 228
        Button6.Text = "&Add ...."
        Button6.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        DataGridView3.AllowUserToAddRows = False
        DataGridView3.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn5, DataGridViewTextBoxColumn9, DataGridViewTextBoxColumn10, Column21, Column22, Column23, Column3, Column19, Column38})
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView3.DefaultCellStyle = DataGridViewCellStyle27
        DataGridView3.Location = New System.Drawing.Point(4, 242)
        DataGridView3.Name = "DataGridView3"
        DataGridView3.ReadOnly = True
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView3.RowHeadersDefaultCellStyle = DataGridViewCellStyle28
        DataGridView3.RowHeadersVisible = False
        DataGridView3.Size = New System.Drawing.Size(1086, 295)
        DataGridView3.TabIndex = 229
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle29
        DataGridViewTextBoxColumn5.HeaderText = "Product Name ( F2 Item Wise , F6 Barcode Wise )"
        DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        DataGridViewTextBoxColumn5.ReadOnly = True
        DataGridViewTextBoxColumn5.Width = 350
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle30
        DataGridViewTextBoxColumn9.HeaderText = "Qty"
        DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        DataGridViewTextBoxColumn9.ReadOnly = True
        DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewTextBoxColumn10.HeaderText = "Group - Barcode"
        DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        DataGridViewTextBoxColumn10.ReadOnly = True
        DataGridViewTextBoxColumn10.Width = 171
        '
        'Column21
        '
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Column21.DefaultCellStyle = DataGridViewCellStyle31
        Column21.HeaderText = "Sale Rate"
        Column21.Name = "Column21"
        Column21.ReadOnly = True
        '
        'Column22
        '
        Column22.HeaderText = "Pur Rate"
        Column22.Name = "Column22"
        Column22.ReadOnly = True
        Column22.Width = 70
        '
        'Column23
        '
        Column23.HeaderText = "Tax%"
        Column23.Name = "Column23"
        Column23.ReadOnly = True
        Column23.Width = 70
        '
        'Column3
        '
        Column3.HeaderText = "Per C/s"
        Column3.Name = "Column3"
        Column3.ReadOnly = True
        Column3.Width = 70
        '
        'Column19
        '
        Column19.HeaderText = "Unit"
        Column19.Name = "Column19"
        Column19.ReadOnly = True
        Column19.Width = 60
        '
        'Column38
        '
        Column38.HeaderText = "Mrp"
        Column38.Name = "Column38"
        Column38.ReadOnly = True
        Column38.Width = 80
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label40.ForeColor = System.Drawing.Color.Maroon
        Label40.Location = New System.Drawing.Point(1092, 408)
        Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(63, 18)
        Label40.TabIndex = 232
        Label40.Text = "Amount "
        '
        'txtamountfooter
        '
        txtamountfooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        txtamountfooter.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtamountfooter.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtamountfooter.Location = New System.Drawing.Point(1159, 409)
        txtamountfooter.Margin = New System.Windows.Forms.Padding(4)
        txtamountfooter.Name = "txtamountfooter"
        txtamountfooter.ReadOnly = True
        txtamountfooter.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtamountfooter.Size = New System.Drawing.Size(75, 17)
        txtamountfooter.TabIndex = 231
        txtamountfooter.TabStop = False
        txtamountfooter.Text = "0"
        txtamountfooter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label41.ForeColor = System.Drawing.Color.Maroon
        Label41.Location = New System.Drawing.Point(1092, 427)
        Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(64, 18)
        Label41.TabIndex = 234
        Label41.Text = "Dis Amt "
        '
        'txtdisfooter
        '
        txtdisfooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        txtdisfooter.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtdisfooter.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtdisfooter.Location = New System.Drawing.Point(1159, 428)
        txtdisfooter.Margin = New System.Windows.Forms.Padding(4)
        txtdisfooter.Name = "txtdisfooter"
        txtdisfooter.ReadOnly = True
        txtdisfooter.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtdisfooter.Size = New System.Drawing.Size(76, 17)
        txtdisfooter.TabIndex = 233
        txtdisfooter.TabStop = False
        txtdisfooter.Text = "0"
        txtdisfooter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label42.ForeColor = System.Drawing.Color.Maroon
        Label42.Location = New System.Drawing.Point(1092, 448)
        Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(66, 18)
        Label42.TabIndex = 236
        Label42.Text = "Tax Amt "
        '
        'txttaxamtfooter
        '
        txttaxamtfooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        txttaxamtfooter.BorderStyle = System.Windows.Forms.BorderStyle.None
        txttaxamtfooter.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txttaxamtfooter.Location = New System.Drawing.Point(1159, 447)
        txttaxamtfooter.Margin = New System.Windows.Forms.Padding(4)
        txttaxamtfooter.Name = "txttaxamtfooter"
        txttaxamtfooter.ReadOnly = True
        txttaxamtfooter.RightToLeft = System.Windows.Forms.RightToLeft.No
        txttaxamtfooter.Size = New System.Drawing.Size(76, 17)
        txttaxamtfooter.TabIndex = 235
        txttaxamtfooter.TabStop = False
        txttaxamtfooter.Text = "0"
        txttaxamtfooter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label43ledd
        '
        Label43ledd.AutoSize = True
        Label43ledd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label43ledd.ForeColor = System.Drawing.Color.Maroon
        Label43ledd.Location = New System.Drawing.Point(1092, 466)
        Label43ledd.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label43ledd.Name = "Label43ledd"
        Label43ledd.Size = New System.Drawing.Size(69, 18)
        Label43ledd.TabIndex = 238
        Label43ledd.Text = "Add/Less"
        '
        'txtaddless
        '
        txtaddless.BackColor = System.Drawing.Color.White
        txtaddless.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtaddless.Location = New System.Drawing.Point(1159, 466)
        txtaddless.Margin = New System.Windows.Forms.Padding(4)
        txtaddless.Name = "txtaddless"
        txtaddless.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtaddless.Size = New System.Drawing.Size(77, 21)
        txtaddless.TabIndex = 237
        txtaddless.TabStop = False
        txtaddless.Text = "0"
        txtaddless.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtrounded
        '
        txtrounded.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        txtrounded.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtrounded.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtrounded.Location = New System.Drawing.Point(1160, 539)
        txtrounded.Margin = New System.Windows.Forms.Padding(4)
        txtrounded.Name = "txtrounded"
        txtrounded.ReadOnly = True
        txtrounded.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtrounded.Size = New System.Drawing.Size(75, 17)
        txtrounded.TabIndex = 239
        txtrounded.TabStop = False
        txtrounded.Text = "0"
        txtrounded.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label45.Location = New System.Drawing.Point(17, 10)
        Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(110, 24)
        Label45.TabIndex = 242
        Label45.Text = "Net Amount"
        '
        'txtnetamt
        '
        txtnetamt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        txtnetamt.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtnetamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtnetamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        txtnetamt.Location = New System.Drawing.Point(4, 38)
        txtnetamt.Margin = New System.Windows.Forms.Padding(4)
        txtnetamt.Name = "txtnetamt"
        txtnetamt.ReadOnly = True
        txtnetamt.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtnetamt.Size = New System.Drawing.Size(133, 22)
        txtnetamt.TabIndex = 241
        txtnetamt.TabStop = False
        txtnetamt.Text = "0.00"
        txtnetamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        GroupBox5.Controls.Add(ckhqrcodebilldetails)
        GroupBox5.Controls.Add(ckhqrcode)
        GroupBox5.Controls.Add(CheckBox1)
        GroupBox5.Controls.Add(Label48)
        GroupBox5.Controls.Add(txtinvno)
        GroupBox5.Controls.Add(Label47)
        GroupBox5.Location = New System.Drawing.Point(1237, 632)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Size = New System.Drawing.Size(106, 83)
        GroupBox5.TabIndex = 243
        GroupBox5.TabStop = False
        GroupBox5.Text = "Sale Details"
        '
        'ckhqrcodebilldetails
        '
        ckhqrcodebilldetails.AutoSize = True
        ckhqrcodebilldetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ckhqrcodebilldetails.ForeColor = System.Drawing.Color.Maroon
        ckhqrcodebilldetails.Location = New System.Drawing.Point(70, 36)
        ckhqrcodebilldetails.Name = "ckhqrcodebilldetails"
        ckhqrcodebilldetails.Size = New System.Drawing.Size(53, 17)
        ckhqrcodebilldetails.TabIndex = 250
        ckhqrcodebilldetails.Text = "Qr Bill"
        ckhqrcodebilldetails.UseVisualStyleBackColor = True
        '
        'ckhqrcode
        '
        ckhqrcode.AutoSize = True
        ckhqrcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ckhqrcode.ForeColor = System.Drawing.Color.Maroon
        ckhqrcode.Location = New System.Drawing.Point(70, 18)
        ckhqrcode.Name = "ckhqrcode"
        ckhqrcode.Size = New System.Drawing.Size(65, 17)
        ckhqrcode.TabIndex = 249
        ckhqrcode.Text = "Qr Code"
        ckhqrcode.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        CheckBox1.AutoSize = True
        CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox1.ForeColor = System.Drawing.Color.Maroon
        CheckBox1.Location = New System.Drawing.Point(6, 16)
        CheckBox1.Name = "CheckBox1"
        CheckBox1.Size = New System.Drawing.Size(69, 19)
        CheckBox1.TabIndex = 248
        CheckBox1.Text = "Check "
        CheckBox1.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Location = New System.Drawing.Point(10, 65)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(36, 13)
        Label48.TabIndex = 5
        Label48.Text = "inv no"
        '
        'txtinvno
        '
        txtinvno.Location = New System.Drawing.Point(85, 62)
        txtinvno.Name = "txtinvno"
        txtinvno.Size = New System.Drawing.Size(50, 20)
        txtinvno.TabIndex = 4
        txtinvno.Text = "0"
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Location = New System.Drawing.Point(10, 49)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(36, 13)
        Label47.TabIndex = 3
        Label47.Text = "Series"
        '
        'CheckBox4
        '
        CheckBox4.AutoSize = True
        CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox4.ForeColor = System.Drawing.Color.Maroon
        CheckBox4.Location = New System.Drawing.Point(56, 588)
        CheckBox4.Name = "CheckBox4"
        CheckBox4.Size = New System.Drawing.Size(143, 19)
        CheckBox4.TabIndex = 244
        CheckBox4.Text = "Item Details & Desc"
        CheckBox4.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Label17.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.ForeColor = System.Drawing.Color.DarkCyan
        Label17.Location = New System.Drawing.Point(323, 4)
        Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(430, 21)
        Label17.TabIndex = 70
        Label17.Text = "    Welcome To Point of Sale (Save Bill : End / Alt+S )   "
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.Black
        Label4.Location = New System.Drawing.Point(198, 587)
        Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(481, 17)
        Label4.TabIndex = 231
        Label4.Text = "F3 : New , F4 : Update F5 : Refresh , Account Dues : F6 , Item History : F7"
        '
        'GroupBox4
        '
        GroupBox4.Controls.Add(GroupBox7item)
        GroupBox4.Controls.Add(lblaccgroup)
        GroupBox4.Controls.Add(Label126)
        GroupBox4.Controls.Add(Label129)
        GroupBox4.Controls.Add(DateTimePicker1)
        GroupBox4.Controls.Add(Label24)
        GroupBox4.Controls.Add(lblcreditlimit)
        GroupBox4.Controls.Add(Label20)
        GroupBox4.Controls.Add(lblpostname)
        GroupBox4.Controls.Add(Label22)
        GroupBox4.Controls.Add(Label23)
        GroupBox4.Controls.Add(lblrealtimebal)
        GroupBox4.Controls.Add(Label14)
        GroupBox4.Controls.Add(Label15)
        GroupBox4.Controls.Add(lblbillingon)
        GroupBox4.Controls.Add(lblpanno)
        GroupBox4.Controls.Add(lblemaiid)
        GroupBox4.Controls.Add(Label7)
        GroupBox4.Controls.Add(Label18)
        GroupBox4.Controls.Add(Label28)
        GroupBox4.Controls.Add(Label29)
        GroupBox4.Controls.Add(Label30)
        GroupBox4.Controls.Add(Label31)
        GroupBox4.Controls.Add(lblcityname)
        GroupBox4.Controls.Add(lblpincode)
        GroupBox4.Controls.Add(lblmobno)
        GroupBox4.Controls.Add(Label34)
        GroupBox4.Controls.Add(Label35)
        GroupBox4.Controls.Add(Label36)
        GroupBox4.Controls.Add(Label37)
        GroupBox4.Controls.Add(Label38)
        GroupBox4.Controls.Add(Label39)
        GroupBox4.Controls.Add(lblhqtarea)
        GroupBox4.Controls.Add(lbladd2)
        GroupBox4.Controls.Add(lbladd1)
        GroupBox4.Controls.Add(Label12)
        GroupBox4.Controls.Add(Label46)
        GroupBox4.Controls.Add(Label13)
        GroupBox4.Controls.Add(Label16)
        GroupBox4.Controls.Add(Label19)
        GroupBox4.Controls.Add(Label50)
        GroupBox4.Controls.Add(lblstate)
        GroupBox4.Controls.Add(lblgstin)
        GroupBox4.Controls.Add(lbldlno)
        GroupBox4.Controls.Add(Label51)
        GroupBox4.Controls.Add(Label52)
        GroupBox4.Controls.Add(Label53)
        GroupBox4.Controls.Add(Label54)
        GroupBox4.Controls.Add(Label55)
        GroupBox4.Controls.Add(Label56)
        GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox4.Location = New System.Drawing.Point(3, 615)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Size = New System.Drawing.Size(1090, 100)
        GroupBox4.TabIndex = 245
        GroupBox4.TabStop = False
        GroupBox4.Text = "Account Name Basic Info"
        '
        'GroupBox7item
        '
        GroupBox7item.BackColor = System.Drawing.Color.Gray
        GroupBox7item.Controls.Add(lblstocktotal)
        GroupBox7item.Controls.Add(Label104)
        GroupBox7item.Controls.Add(cmbcolourstock)
        GroupBox7item.Controls.Add(Label70)
        GroupBox7item.Controls.Add(lblmrp)
        GroupBox7item.Controls.Add(Label65)
        GroupBox7item.Controls.Add(Label66)
        GroupBox7item.Controls.Add(lblrealtimestock)
        GroupBox7item.Controls.Add(Label67)
        GroupBox7item.Controls.Add(Label68)
        GroupBox7item.Controls.Add(lblminqty)
        GroupBox7item.Controls.Add(Label69)
        GroupBox7item.Controls.Add(Label71)
        GroupBox7item.Controls.Add(lblscheme)
        GroupBox7item.Controls.Add(Label72)
        GroupBox7item.Controls.Add(lblrackno)
        GroupBox7item.Controls.Add(Label73)
        GroupBox7item.Controls.Add(Label74)
        GroupBox7item.Controls.Add(Label75)
        GroupBox7item.Controls.Add(Label76)
        GroupBox7item.Controls.Add(Label77)
        GroupBox7item.Controls.Add(Label78)
        GroupBox7item.Controls.Add(lblconvpack)
        GroupBox7item.Controls.Add(lblperbox)
        GroupBox7item.Controls.Add(lblbarcode)
        GroupBox7item.Controls.Add(Label79)
        GroupBox7item.Controls.Add(Label80)
        GroupBox7item.Controls.Add(Label81)
        GroupBox7item.Controls.Add(Label82)
        GroupBox7item.Controls.Add(Label83)
        GroupBox7item.Controls.Add(Label84)
        GroupBox7item.Controls.Add(lblprofitper)
        GroupBox7item.Controls.Add(lblsalerate)
        GroupBox7item.Controls.Add(lblpurrate)
        GroupBox7item.Controls.Add(Label85)
        GroupBox7item.Controls.Add(Label86)
        GroupBox7item.Controls.Add(Label87)
        GroupBox7item.Controls.Add(Label88)
        GroupBox7item.Controls.Add(Label89)
        GroupBox7item.Controls.Add(Label90)
        GroupBox7item.Controls.Add(lblsalt)
        GroupBox7item.Controls.Add(lblgstper)
        GroupBox7item.Controls.Add(lblhsncode)
        GroupBox7item.Controls.Add(Label91)
        GroupBox7item.Controls.Add(Label92)
        GroupBox7item.Controls.Add(Label93)
        GroupBox7item.Controls.Add(Label94)
        GroupBox7item.Controls.Add(Label102)
        GroupBox7item.Controls.Add(Label103)
        GroupBox7item.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox7item.Location = New System.Drawing.Point(1, 9)
        GroupBox7item.Name = "GroupBox7item"
        GroupBox7item.Size = New System.Drawing.Size(982, 82)
        GroupBox7item.TabIndex = 253
        GroupBox7item.TabStop = False
        GroupBox7item.Text = "Item Basic Info"
        '
        'lblstocktotal
        '
        lblstocktotal.AutoSize = True
    End Sub


End Class
