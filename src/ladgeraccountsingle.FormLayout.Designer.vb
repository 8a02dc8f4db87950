Partial Class ladgeraccountsingle
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblaccountname = New System.Windows.Forms.Label()
        Me.lblremarks = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.Label()
        Me.txtpartymob1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress1 = New System.Windows.Forms.Label()
        Me.txtbal = New System.Windows.Forms.TextBox()
        Me.lbl21txtbal = New System.Windows.Forms.Label()
        Me.txtbalopp = New System.Windows.Forms.TextBox()
        Me.lbl21txtbalopp = New System.Windows.Forms.Label()
        Me.txtcramt = New System.Windows.Forms.TextBox()
        Me.lbl21txtcramt = New System.Windows.Forms.Label()
        Me.txtcropp = New System.Windows.Forms.TextBox()
        Me.lbl21txtcropp = New System.Windows.Forms.Label()
        Me.txtdaterange = New System.Windows.Forms.TextBox()
        Me.lbl21txtdaterange = New System.Windows.Forms.Label()
        Me.txtdramt = New System.Windows.Forms.TextBox()
        Me.lbl21txtdramt = New System.Windows.Forms.Label()
        Me.txtdramtopp = New System.Windows.Forms.TextBox()
        Me.lbl21txtdramtopp = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.txtopp = New System.Windows.Forms.TextBox()
        Me.lbl21txtopp = New System.Windows.Forms.Label()
        Me.txtoppamtdatewise = New System.Windows.Forms.TextBox()
        Me.lbl21txtoppamtdatewise = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.datefromsale = New System.Windows.Forms.DateTimePicker()
        Me.lbl21datefromsale = New System.Windows.Forms.Label()
        Me.DateTimePicker2oppstart = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker2oppstart = New System.Windows.Forms.Label()
        Me.DateTimePicker3oppend = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker3oppend = New System.Windows.Forms.Label()
        Me.datetosale = New System.Windows.Forms.DateTimePicker()
        Me.lbl21datetosale = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.RadioButton1 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.datagrideview1itemname = New System.Windows.Forms.DataGridView()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2opening = New System.Windows.Forms.DataGridView()
        CType(Me.datagrideview1itemname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2opening, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(12, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(155, 24)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = ""
        '
        'lblaccountname
        '
        Me.lblaccountname.Location = New System.Drawing.Point(177, 12)
        Me.lblaccountname.Name = "lblaccountname"
        Me.lblaccountname.Size = New System.Drawing.Size(155, 24)
        Me.lblaccountname.TabIndex = 1
        Me.lblaccountname.Text = "Accountname"
        Me.lblaccountname.Visible = False
        '
        'lblremarks
        '
        Me.lblremarks.Location = New System.Drawing.Point(342, 12)
        Me.lblremarks.Name = "lblremarks"
        Me.lblremarks.Size = New System.Drawing.Size(155, 24)
        Me.lblremarks.TabIndex = 2
        Me.lblremarks.Text = "Remarks"
        Me.lblremarks.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(507, 12)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(155, 24)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.Text = ""
        '
        'txtpartymob1
        '
        Me.txtpartymob1.Location = New System.Drawing.Point(672, 12)
        Me.txtpartymob1.Name = "txtpartymob1"
        Me.txtpartymob1.Size = New System.Drawing.Size(155, 24)
        Me.txtpartymob1.TabIndex = 4
        Me.txtpartymob1.Text = ""
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(837, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(155, 24)
        Me.TextBox1.TabIndex = 5
        '
        'lbl21txtaddress1
        '
        Me.lbl21txtaddress1.AutoSize = True
        Me.lbl21txtaddress1.Location = New System.Drawing.Point(12, 43)
        Me.lbl21txtaddress1.Name = "lbl21txtaddress1"
        Me.lbl21txtaddress1.Text = "Address1"
        '
        'txtaddress1
        '
        Me.txtaddress1.Location = New System.Drawing.Point(12, 57)
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.Size = New System.Drawing.Size(155, 24)
        Me.txtaddress1.TabIndex = 6
        '
        'lbl21txtbal
        '
        Me.lbl21txtbal.AutoSize = True
        Me.lbl21txtbal.Location = New System.Drawing.Point(177, 43)
        Me.lbl21txtbal.Name = "lbl21txtbal"
        Me.lbl21txtbal.Text = "Balance"
        '
        'txtbal
        '
        Me.txtbal.Location = New System.Drawing.Point(177, 57)
        Me.txtbal.Name = "txtbal"
        Me.txtbal.Size = New System.Drawing.Size(155, 24)
        Me.txtbal.TabIndex = 7
        '
        'lbl21txtbalopp
        '
        Me.lbl21txtbalopp.AutoSize = True
        Me.lbl21txtbalopp.Location = New System.Drawing.Point(342, 43)
        Me.lbl21txtbalopp.Name = "lbl21txtbalopp"
        Me.lbl21txtbalopp.Text = "Balance Opening"
        '
        'txtbalopp
        '
        Me.txtbalopp.Location = New System.Drawing.Point(342, 57)
        Me.txtbalopp.Name = "txtbalopp"
        Me.txtbalopp.Size = New System.Drawing.Size(155, 24)
        Me.txtbalopp.TabIndex = 8
        '
        'lbl21txtcramt
        '
        Me.lbl21txtcramt.AutoSize = True
        Me.lbl21txtcramt.Location = New System.Drawing.Point(507, 43)
        Me.lbl21txtcramt.Name = "lbl21txtcramt"
        Me.lbl21txtcramt.Text = "Cr Amount"
        '
        'txtcramt
        '
        Me.txtcramt.Location = New System.Drawing.Point(507, 57)
        Me.txtcramt.Name = "txtcramt"
        Me.txtcramt.Size = New System.Drawing.Size(155, 24)
        Me.txtcramt.TabIndex = 9
        '
        'lbl21txtcropp
        '
        Me.lbl21txtcropp.AutoSize = True
        Me.lbl21txtcropp.Location = New System.Drawing.Point(672, 43)
        Me.lbl21txtcropp.Name = "lbl21txtcropp"
        Me.lbl21txtcropp.Text = "Cr Opening"
        '
        'txtcropp
        '
        Me.txtcropp.Location = New System.Drawing.Point(672, 57)
        Me.txtcropp.Name = "txtcropp"
        Me.txtcropp.Size = New System.Drawing.Size(155, 24)
        Me.txtcropp.TabIndex = 10
        '
        'lbl21txtdaterange
        '
        Me.lbl21txtdaterange.AutoSize = True
        Me.lbl21txtdaterange.Location = New System.Drawing.Point(837, 43)
        Me.lbl21txtdaterange.Name = "lbl21txtdaterange"
        Me.lbl21txtdaterange.Text = "Date Range"
        '
        'txtdaterange
        '
        Me.txtdaterange.Location = New System.Drawing.Point(837, 57)
        Me.txtdaterange.Name = "txtdaterange"
        Me.txtdaterange.Size = New System.Drawing.Size(155, 24)
        Me.txtdaterange.TabIndex = 11
        '
        'lbl21txtdramt
        '
        Me.lbl21txtdramt.AutoSize = True
        Me.lbl21txtdramt.Location = New System.Drawing.Point(12, 88)
        Me.lbl21txtdramt.Name = "lbl21txtdramt"
        Me.lbl21txtdramt.Text = "Dr Amount"
        '
        'txtdramt
        '
        Me.txtdramt.Location = New System.Drawing.Point(12, 102)
        Me.txtdramt.Name = "txtdramt"
        Me.txtdramt.Size = New System.Drawing.Size(155, 24)
        Me.txtdramt.TabIndex = 12
        '
        'lbl21txtdramtopp
        '
        Me.lbl21txtdramtopp.AutoSize = True
        Me.lbl21txtdramtopp.Location = New System.Drawing.Point(177, 88)
        Me.lbl21txtdramtopp.Name = "lbl21txtdramtopp"
        Me.lbl21txtdramtopp.Text = "Dr Amount Opening"
        '
        'txtdramtopp
        '
        Me.txtdramtopp.Location = New System.Drawing.Point(177, 102)
        Me.txtdramtopp.Name = "txtdramtopp"
        Me.txtdramtopp.Size = New System.Drawing.Size(155, 24)
        Me.txtdramtopp.TabIndex = 13
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(342, 88)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Account Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(342, 102)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(155, 24)
        Me.txtname.TabIndex = 14
        '
        'lbl21txtopp
        '
        Me.lbl21txtopp.AutoSize = True
        Me.lbl21txtopp.Location = New System.Drawing.Point(507, 88)
        Me.lbl21txtopp.Name = "lbl21txtopp"
        Me.lbl21txtopp.Text = "Opening"
        '
        'txtopp
        '
        Me.txtopp.Location = New System.Drawing.Point(507, 102)
        Me.txtopp.Name = "txtopp"
        Me.txtopp.Size = New System.Drawing.Size(155, 24)
        Me.txtopp.TabIndex = 15
        '
        'lbl21txtoppamtdatewise
        '
        Me.lbl21txtoppamtdatewise.AutoSize = True
        Me.lbl21txtoppamtdatewise.Location = New System.Drawing.Point(672, 88)
        Me.lbl21txtoppamtdatewise.Name = "lbl21txtoppamtdatewise"
        Me.lbl21txtoppamtdatewise.Text = "Oppamtdatewise"
        '
        'txtoppamtdatewise
        '
        Me.txtoppamtdatewise.Location = New System.Drawing.Point(672, 102)
        Me.txtoppamtdatewise.Name = "txtoppamtdatewise"
        Me.txtoppamtdatewise.Size = New System.Drawing.Size(155, 24)
        Me.txtoppamtdatewise.TabIndex = 16
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(837, 102)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(155, 24)
        Me.ComboBox2.TabIndex = 17
        '
        'lbl21datefromsale
        '
        Me.lbl21datefromsale.AutoSize = True
        Me.lbl21datefromsale.Location = New System.Drawing.Point(12, 133)
        Me.lbl21datefromsale.Name = "lbl21datefromsale"
        Me.lbl21datefromsale.Text = "Date From Sale"
        '
        'datefromsale
        '
        Me.datefromsale.Location = New System.Drawing.Point(12, 147)
        Me.datefromsale.Name = "datefromsale"
        Me.datefromsale.Size = New System.Drawing.Size(155, 24)
        Me.datefromsale.TabIndex = 18
        '
        'lbl21DateTimePicker2oppstart
        '
        Me.lbl21DateTimePicker2oppstart.AutoSize = True
        Me.lbl21DateTimePicker2oppstart.Location = New System.Drawing.Point(177, 133)
        Me.lbl21DateTimePicker2oppstart.Name = "lbl21DateTimePicker2oppstart"
        Me.lbl21DateTimePicker2oppstart.Text = "Oppstart"
        '
        'DateTimePicker2oppstart
        '
        Me.DateTimePicker2oppstart.Location = New System.Drawing.Point(177, 147)
        Me.DateTimePicker2oppstart.Name = "DateTimePicker2oppstart"
        Me.DateTimePicker2oppstart.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker2oppstart.TabIndex = 19
        '
        'lbl21DateTimePicker3oppend
        '
        Me.lbl21DateTimePicker3oppend.AutoSize = True
        Me.lbl21DateTimePicker3oppend.Location = New System.Drawing.Point(342, 133)
        Me.lbl21DateTimePicker3oppend.Name = "lbl21DateTimePicker3oppend"
        Me.lbl21DateTimePicker3oppend.Text = "Oppend"
        '
        'DateTimePicker3oppend
        '
        Me.DateTimePicker3oppend.Location = New System.Drawing.Point(342, 147)
        Me.DateTimePicker3oppend.Name = "DateTimePicker3oppend"
        Me.DateTimePicker3oppend.Size = New System.Drawing.Size(155, 24)
        Me.DateTimePicker3oppend.TabIndex = 20
        '
        'lbl21datetosale
        '
        Me.lbl21datetosale.AutoSize = True
        Me.lbl21datetosale.Location = New System.Drawing.Point(507, 133)
        Me.lbl21datetosale.Name = "lbl21datetosale"
        Me.lbl21datetosale.Text = "Date To Sale"
        '
        'datetosale
        '
        Me.datetosale.Location = New System.Drawing.Point(507, 147)
        Me.datetosale.Name = "datetosale"
        Me.datetosale.Size = New System.Drawing.Size(155, 24)
        Me.datetosale.TabIndex = 21
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(672, 147)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox2.TabIndex = 22
        Me.CheckBox2.Text = "Balance Only"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(837, 147)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox3.TabIndex = 23
        Me.CheckBox3.Text = "Opening Date-wise"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(12, 177)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(155, 24)
        Me.CheckBox4.TabIndex = 24
        Me.CheckBox4.Text = "Opening Cash Date-wise"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(177, 177)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(155, 24)
        Me.RadioButton1.TabIndex = 25
        Me.RadioButton1.Text = "Month-wise"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(342, 177)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 24)
        Me.Button1.TabIndex = 26
        Me.Button1.Text = "Show Details"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(507, 177)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(155, 24)
        Me.Button2.TabIndex = 27
        Me.Button2.Text = "Show"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(672, 177)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 24)
        Me.Button3.TabIndex = 28
        Me.Button3.Text = "Hide Details"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(837, 177)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(155, 24)
        Me.Button4.TabIndex = 29
        Me.Button4.Text = "Show Ledger"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(12, 207)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 24)
        Me.Button5.TabIndex = 30
        Me.Button5.Text = "WhatsApp Dues"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(177, 207)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(155, 24)
        Me.Button6.TabIndex = 31
        Me.Button6.Text = "Export to Excel"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(342, 207)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(155, 24)
        Me.Button10.TabIndex = 32
        Me.Button10.Text = "Open Payment Receipt"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(507, 207)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(155, 24)
        Me.Button11.TabIndex = 33
        Me.Button11.Text = "Open Payment Receipt"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(672, 207)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(155, 24)
        Me.Button12.TabIndex = 34
        Me.Button12.Text = "Export to Excel"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(837, 207)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(155, 24)
        Me.Button13.TabIndex = 35
        Me.Button13.Text = "Print"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(12, 237)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(155, 24)
        Me.Button14.TabIndex = 36
        Me.Button14.Text = "Close"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(177, 237)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox4.TabIndex = 37
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Details"
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(342, 237)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(155, 60)
        Me.GroupBox5.TabIndex = 38
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Payment Receipt"
        '
        'datagrideview1itemname
        '
        Me.datagrideview1itemname.AllowUserToAddRows = False
        Me.datagrideview1itemname.ColumnCount = 30
        Me.datagrideview1itemname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datagrideview1itemname.Location = New System.Drawing.Point(12, 309)
        Me.datagrideview1itemname.Name = "datagrideview1itemname"
        Me.datagrideview1itemname.Size = New System.Drawing.Size(980, 180)
        Me.datagrideview1itemname.TabIndex = 39
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.DataGridView1.ColumnCount = 13
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 501)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView1.TabIndex = 40
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        '
        'DataGridView2opening
        '
        Me.DataGridView2opening.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2opening.Location = New System.Drawing.Point(12, 693)
        Me.DataGridView2opening.Name = "DataGridView2opening"
        Me.DataGridView2opening.Size = New System.Drawing.Size(980, 180)
        Me.DataGridView2opening.TabIndex = 41
        '
        'ladgeraccountsingle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 705)
        Me.Controls.Add(Me.DataGridView2opening)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.datagrideview1itemname)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.datetosale)
        Me.Controls.Add(Me.lbl21datetosale)
        Me.Controls.Add(Me.DateTimePicker3oppend)
        Me.Controls.Add(Me.lbl21DateTimePicker3oppend)
        Me.Controls.Add(Me.DateTimePicker2oppstart)
        Me.Controls.Add(Me.lbl21DateTimePicker2oppstart)
        Me.Controls.Add(Me.datefromsale)
        Me.Controls.Add(Me.lbl21datefromsale)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.txtoppamtdatewise)
        Me.Controls.Add(Me.lbl21txtoppamtdatewise)
        Me.Controls.Add(Me.txtopp)
        Me.Controls.Add(Me.lbl21txtopp)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.txtdramtopp)
        Me.Controls.Add(Me.lbl21txtdramtopp)
        Me.Controls.Add(Me.txtdramt)
        Me.Controls.Add(Me.lbl21txtdramt)
        Me.Controls.Add(Me.txtdaterange)
        Me.Controls.Add(Me.lbl21txtdaterange)
        Me.Controls.Add(Me.txtcropp)
        Me.Controls.Add(Me.lbl21txtcropp)
        Me.Controls.Add(Me.txtcramt)
        Me.Controls.Add(Me.lbl21txtcramt)
        Me.Controls.Add(Me.txtbalopp)
        Me.Controls.Add(Me.lbl21txtbalopp)
        Me.Controls.Add(Me.txtbal)
        Me.Controls.Add(Me.lbl21txtbal)
        Me.Controls.Add(Me.txtaddress1)
        Me.Controls.Add(Me.lbl21txtaddress1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtpartymob1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.lblremarks)
        Me.Controls.Add(Me.lblaccountname)
        Me.Controls.Add(Me.Label12)
        Me.Name = "ladgeraccountsingle"
        Me.Text = "ladgeraccountsingle"
        CType(Me.datagrideview1itemname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2opening, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl21txtaddress1 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbal As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbalopp As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcramt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcropp As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdaterange As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdramt As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdramtopp As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtopp As System.Windows.Forms.Label
    Friend WithEvents lbl21txtoppamtdatewise As System.Windows.Forms.Label
    Friend WithEvents lbl21datefromsale As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker2oppstart As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker3oppend As System.Windows.Forms.Label
    Friend WithEvents lbl21datetosale As System.Windows.Forms.Label
End Class
