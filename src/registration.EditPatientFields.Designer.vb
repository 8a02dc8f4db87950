Partial Class registration
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label189
        '
        Me.Label189.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(136, 51)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(15, 19)
        Me.Label189.TabIndex = 290
        Me.Label189.Text = ":"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(135, 74)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(15, 19)
        Me.Label188.TabIndex = 289
        Me.Label188.Text = ":"
        '
        'txtdisperedit
        '
        Me.txtdisperedit.BackColor = System.Drawing.Color.White
        Me.txtdisperedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdisperedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdisperedit.Location = New System.Drawing.Point(107, 4)
        Me.txtdisperedit.Name = "txtdisperedit"
        Me.txtdisperedit.Size = New System.Drawing.Size(26, 20)
        Me.txtdisperedit.TabIndex = 250
        Me.txtdisperedit.Text = "0"
        Me.txtdisperedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label152.Location = New System.Drawing.Point(131, 6)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(18, 15)
        Me.Label152.TabIndex = 251
        Me.Label152.Text = "%"
        '
        'txtduesamtedit
        '
        Me.txtduesamtedit.BackColor = System.Drawing.Color.White
        Me.txtduesamtedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtduesamtedit.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtduesamtedit.ForeColor = System.Drawing.Color.Red
        Me.txtduesamtedit.Location = New System.Drawing.Point(153, 26)
        Me.txtduesamtedit.Name = "txtduesamtedit"
        Me.txtduesamtedit.ReadOnly = True
        Me.txtduesamtedit.Size = New System.Drawing.Size(91, 22)
        Me.txtduesamtedit.TabIndex = 249
        Me.txtduesamtedit.Text = "0"
        Me.txtduesamtedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtchddcardedit
        '
        Me.txtchddcardedit.BackColor = System.Drawing.Color.White
        Me.txtchddcardedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtchddcardedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtchddcardedit.Location = New System.Drawing.Point(153, 122)
        Me.txtchddcardedit.Name = "txtchddcardedit"
        Me.txtchddcardedit.Size = New System.Drawing.Size(91, 20)
        Me.txtchddcardedit.TabIndex = 26
        Me.txtchddcardedit.Text = "0"
        Me.txtchddcardedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbotherreceiveedit
        '
        Me.cmbotherreceiveedit.BackColor = System.Drawing.Color.White
        Me.cmbotherreceiveedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbotherreceiveedit.FormattingEnabled = True
        Me.cmbotherreceiveedit.Items.AddRange(New Object() {"Bank", "A/c", "Phonepe", "Googlepe", "Bharatpe", "Upi", "Cheque", "DD/Draft"})
        Me.cmbotherreceiveedit.Location = New System.Drawing.Point(153, 95)
        Me.cmbotherreceiveedit.Name = "cmbotherreceiveedit"
        Me.cmbotherreceiveedit.Size = New System.Drawing.Size(91, 26)
        Me.cmbotherreceiveedit.TabIndex = 237
        Me.cmbotherreceiveedit.Text = "Select"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.Black
        Me.Label149.Location = New System.Drawing.Point(5, 27)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(69, 19)
        Me.Label149.TabIndex = 248
        Me.Label149.Text = "Dues Amt"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(3, 121)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(129, 18)
        Me.Label76.TabIndex = 27
        Me.Label76.Text = "CH/DD/CARD NO"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(-1, 98)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(152, 18)
        Me.Label79.TabIndex = 241
        Me.Label79.Text = "Online Payment Type."
        '
        'txtdiscountamtedit
        '
        Me.txtdiscountamtedit.BackColor = System.Drawing.Color.White
        Me.txtdiscountamtedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdiscountamtedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdiscountamtedit.Location = New System.Drawing.Point(153, 2)
        Me.txtdiscountamtedit.Name = "txtdiscountamtedit"
        Me.txtdiscountamtedit.Size = New System.Drawing.Size(91, 22)
        Me.txtdiscountamtedit.TabIndex = 247
        Me.txtdiscountamtedit.Text = "0"
        Me.txtdiscountamtedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtotherreceiveedit
        '
        Me.txtotherreceiveedit.BackColor = System.Drawing.Color.White
        Me.txtotherreceiveedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtotherreceiveedit.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtotherreceiveedit.Location = New System.Drawing.Point(153, 72)
        Me.txtotherreceiveedit.Name = "txtotherreceiveedit"
        Me.txtotherreceiveedit.Size = New System.Drawing.Size(91, 22)
        Me.txtotherreceiveedit.TabIndex = 240
        Me.txtotherreceiveedit.Text = "0"
        Me.txtotherreceiveedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(-1, 74)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(111, 18)
        Me.Label80.TabIndex = 239
        Me.Label80.Text = "Online Receive."
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.Black
        Me.Label150.Location = New System.Drawing.Point(4, 6)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(91, 19)
        Me.Label150.TabIndex = 246
        Me.Label150.Text = "Discount Amt"
        '
        'txtcashpayedit
        '
        Me.txtcashpayedit.BackColor = System.Drawing.Color.White
        Me.txtcashpayedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcashpayedit.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcashpayedit.Location = New System.Drawing.Point(153, 49)
        Me.txtcashpayedit.Name = "txtcashpayedit"
        Me.txtcashpayedit.Size = New System.Drawing.Size(91, 22)
        Me.txtcashpayedit.TabIndex = 238
        Me.txtcashpayedit.Text = "0"
        Me.txtcashpayedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(-1, 51)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(104, 18)
        Me.Label81.TabIndex = 238
        Me.Label81.Text = "Cash Receive."
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(317, 468)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(76, 20)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "Room No"
        '
        'txtpaidfeeedit
        '
        Me.txtpaidfeeedit.BackColor = System.Drawing.Color.White
        Me.txtpaidfeeedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpaidfeeedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpaidfeeedit.Location = New System.Drawing.Point(166, 441)
        Me.txtpaidfeeedit.Name = "txtpaidfeeedit"
        Me.txtpaidfeeedit.ReadOnly = True
        Me.txtpaidfeeedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtpaidfeeedit.Size = New System.Drawing.Size(83, 24)
        Me.txtpaidfeeedit.TabIndex = 0
        Me.txtpaidfeeedit.Text = "0"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.Location = New System.Drawing.Point(316, 582)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(125, 33)
        Me.Button10.TabIndex = 127
        Me.Button10.Text = "&Re-Print"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'txtmanualregedit
        '
        Me.txtmanualregedit.BackColor = System.Drawing.Color.White
        Me.txtmanualregedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmanualregedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmanualregedit.Location = New System.Drawing.Point(475, 64)
        Me.txtmanualregedit.Name = "txtmanualregedit"
        Me.txtmanualregedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtmanualregedit.Size = New System.Drawing.Size(109, 26)
        Me.txtmanualregedit.TabIndex = 126
        Me.txtmanualregedit.Text = "0"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(369, 69)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(110, 19)
        Me.Label78.TabIndex = 125
        Me.Label78.Text = "Manual Reg No."
        '
        'cmbcountrynameedit
        '
        Me.cmbcountrynameedit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbcountrynameedit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbcountrynameedit.BackColor = System.Drawing.Color.White
        Me.cmbcountrynameedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbcountrynameedit.FormattingEnabled = True
        Me.cmbcountrynameedit.Items.AddRange(New Object() {"India"})
        Me.cmbcountrynameedit.Location = New System.Drawing.Point(456, 234)
        Me.cmbcountrynameedit.Name = "cmbcountrynameedit"
        Me.cmbcountrynameedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbcountrynameedit.Size = New System.Drawing.Size(252, 26)
        Me.cmbcountrynameedit.TabIndex = 124
        Me.cmbcountrynameedit.Text = "India"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(5, 571)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(81, 20)
        Me.Label33.TabIndex = 102
        Me.Label33.Text = "Bar-Code."
        '
        'txtbarcodeedit
        '
        Me.txtbarcodeedit.BackColor = System.Drawing.Color.White
        Me.txtbarcodeedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbarcodeedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbarcodeedit.Location = New System.Drawing.Point(165, 570)
        Me.txtbarcodeedit.Name = "txtbarcodeedit"
        Me.txtbarcodeedit.ReadOnly = True
        Me.txtbarcodeedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtbarcodeedit.Size = New System.Drawing.Size(146, 22)
        Me.txtbarcodeedit.TabIndex = 103
        Me.txtbarcodeedit.Text = "00"
        '
        'txtremarksedit
        '
        Me.txtremarksedit.BackColor = System.Drawing.Color.White
        Me.txtremarksedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtremarksedit.Location = New System.Drawing.Point(166, 470)
        Me.txtremarksedit.Name = "txtremarksedit"
        Me.txtremarksedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtremarksedit.Size = New System.Drawing.Size(145, 37)
        Me.txtremarksedit.TabIndex = 24
        Me.txtremarksedit.Text = ""
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(394, 238)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(65, 19)
        Me.Label75.TabIndex = 123
        Me.Label75.Text = "Country :"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(4, 474)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(73, 20)
        Me.Label38.TabIndex = 75
        Me.Label38.Text = "Remarks"
        '
        'cmbtitleedit
        '
        Me.cmbtitleedit.BackColor = System.Drawing.Color.White
        Me.cmbtitleedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbtitleedit.ForeColor = System.Drawing.Color.Maroon
        Me.cmbtitleedit.FormattingEnabled = True
        Me.cmbtitleedit.Items.AddRange(New Object() {"Mr", "Miss", "Mester", "Mrs", "Ms", "MD", "Shri", "Shrimati", "Kumari"})
        Me.cmbtitleedit.Location = New System.Drawing.Point(166, 120)
        Me.cmbtitleedit.Name = "cmbtitleedit"
        Me.cmbtitleedit.Size = New System.Drawing.Size(106, 26)
        Me.cmbtitleedit.TabIndex = 122
        Me.cmbtitleedit.Text = "Mr"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(373, 382)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(122, 22)
        Me.RadioButton2.TabIndex = 121
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Consultant  :"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'txtprbpmedit
        '
        Me.txtprbpmedit.BackColor = System.Drawing.Color.White
        Me.txtprbpmedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtprbpmedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprbpmedit.ForeColor = System.Drawing.Color.Maroon
        Me.txtprbpmedit.Location = New System.Drawing.Point(655, 348)
        Me.txtprbpmedit.Name = "txtprbpmedit"
        Me.txtprbpmedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtprbpmedit.Size = New System.Drawing.Size(51, 26)
        Me.txtprbpmedit.TabIndex = 120
        Me.txtprbpmedit.Text = "0"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(594, 351)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(54, 19)
        Me.Label71.TabIndex = 119
        Me.Label71.Text = "Prbpm."
        '
        'txtspo2edit
        '
        Me.txtspo2edit.BackColor = System.Drawing.Color.White
        Me.txtspo2edit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtspo2edit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtspo2edit.ForeColor = System.Drawing.Color.Maroon
        Me.txtspo2edit.Location = New System.Drawing.Point(541, 350)
        Me.txtspo2edit.Name = "txtspo2edit"
        Me.txtspo2edit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtspo2edit.Size = New System.Drawing.Size(52, 26)
        Me.txtspo2edit.TabIndex = 118
        Me.txtspo2edit.Text = "0"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(493, 351)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(45, 19)
        Me.Label72.TabIndex = 117
        Me.Label72.Text = "Spo2:"
        '
        'cmbmaritalstatusedit
        '
        Me.cmbmaritalstatusedit.BackColor = System.Drawing.Color.White
        Me.cmbmaritalstatusedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbmaritalstatusedit.FormattingEnabled = True
        Me.cmbmaritalstatusedit.Items.AddRange(New Object() {"Married", "UnMarried"})
        Me.cmbmaritalstatusedit.Location = New System.Drawing.Point(510, 151)
        Me.cmbmaritalstatusedit.Name = "cmbmaritalstatusedit"
        Me.cmbmaritalstatusedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbmaritalstatusedit.Size = New System.Drawing.Size(198, 24)
        Me.cmbmaritalstatusedit.TabIndex = 113
        Me.cmbmaritalstatusedit.Text = "Married"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(399, 154)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(93, 19)
        Me.Label67.TabIndex = 112
        Me.Label67.Text = "Marital Status"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(4, 96)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(121, 20)
        Me.Label29.TabIndex = 111
        Me.Label29.Text = "Category (TPA) "
        '
        'txtnameofrelationedit
        '
        Me.txtnameofrelationedit.BackColor = System.Drawing.Color.White
        Me.txtnameofrelationedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtnameofrelationedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnameofrelationedit.Location = New System.Drawing.Point(166, 178)
        Me.txtnameofrelationedit.Name = "txtnameofrelationedit"
        Me.txtnameofrelationedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtnameofrelationedit.Size = New System.Drawing.Size(541, 26)
        Me.txtnameofrelationedit.TabIndex = 7
        Me.txtnameofrelationedit.Text = " "
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(5, 411)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(132, 24)
        Me.RadioButton1.TabIndex = 110
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Patient Type."
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(4, 43)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(81, 19)
        Me.Label54.TabIndex = 109
        Me.Label54.Text = "NEW/OLD"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(328, 324)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(76, 19)
        Me.Label61.TabIndex = 107
        Me.Label61.Text = "Age  Year :"
        '
        'txtnoed
        '
        Me.txtnoed.BackColor = System.Drawing.Color.White
        Me.txtnoed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtnoed.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnoed.Location = New System.Drawing.Point(660, 63)
        Me.txtnoed.Name = "txtnoed"
        Me.txtnoed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtnoed.Size = New System.Drawing.Size(48, 26)
        Me.txtnoed.TabIndex = 106
        Me.txtnoed.TabStop = False
        Me.txtnoed.Text = "0"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(587, 67)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(81, 19)
        Me.Label59.TabIndex = 105
        Me.Label59.Text = "Patient No :"
        '
        'txtviewedit
        '
        Me.txtviewedit.BackColor = System.Drawing.Color.White
        Me.txtviewedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtviewedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtviewedit.Location = New System.Drawing.Point(299, 440)
        Me.txtviewedit.Name = "txtviewedit"
        Me.txtviewedit.ReadOnly = True
        Me.txtviewedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtviewedit.Size = New System.Drawing.Size(66, 24)
        Me.txtviewedit.TabIndex = 23
        Me.txtviewedit.Text = "0"
        '
        'cmbpatienttypeedit
        '
        Me.cmbpatienttypeedit.BackColor = System.Drawing.Color.White
        Me.cmbpatienttypeedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbpatienttypeedit.FormattingEnabled = True
        Me.cmbpatienttypeedit.Items.AddRange(New Object() {"IPD"})
        Me.cmbpatienttypeedit.Location = New System.Drawing.Point(166, 413)
        Me.cmbpatienttypeedit.Name = "cmbpatienttypeedit"
        Me.cmbpatienttypeedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbpatienttypeedit.Size = New System.Drawing.Size(200, 24)
        Me.cmbpatienttypeedit.TabIndex = 22
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(250, 442)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 20)
        Me.Label19.TabIndex = 42
        Me.Label19.Text = "Total:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(4, 154)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(117, 20)
        Me.Label23.TabIndex = 82
        Me.Label23.Text = "Select Relation"
        '
        'datetimepikeredit
        '
        Me.datetimepikeredit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datetimepikeredit.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.datetimepikeredit.Location = New System.Drawing.Point(341, 40)
        Me.datetimepikeredit.Margin = New System.Windows.Forms.Padding(4)
        Me.datetimepikeredit.Name = "datetimepikeredit"
        Me.datetimepikeredit.Size = New System.Drawing.Size(103, 22)
        Me.datetimepikeredit.TabIndex = 1
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(591, 582)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(115, 33)
        Me.Button4.TabIndex = 80
        Me.Button4.Text = "&Back"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(440, 582)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(152, 33)
        Me.Button3.TabIndex = 25
        Me.Button3.Text = "&Update & Print"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel1.Controls.Add(Me.cmbbarcodeserach)
        Me.Panel1.Controls.Add(Me.RadioButton5)
        Me.Panel1.Controls.Add(Me.RadioButton4)
        Me.Panel1.Controls.Add(Me.RadioButton3)
        Me.Panel1.Controls.Add(Me.cmbsearchregnoedit)
        Me.Panel1.Controls.Add(Me.cmbpatientmobnoedit)
        Me.Panel1.Location = New System.Drawing.Point(0, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(707, 31)
        Me.Panel1.TabIndex = 78
        '
        'cmbbarcodeserach
        '
        Me.cmbbarcodeserach.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbbarcodeserach.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbbarcodeserach.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbbarcodeserach.FormattingEnabled = True
        Me.cmbbarcodeserach.Location = New System.Drawing.Point(611, 4)
        Me.cmbbarcodeserach.Name = "cmbbarcodeserach"
        Me.cmbbarcodeserach.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbbarcodeserach.Size = New System.Drawing.Size(94, 24)
        Me.cmbbarcodeserach.TabIndex = 83
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.ForeColor = System.Drawing.Color.White
        Me.RadioButton5.Location = New System.Drawing.Point(477, 5)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(133, 24)
        Me.RadioButton5.TabIndex = 86
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Day Reg No :"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.ForeColor = System.Drawing.Color.White
        Me.RadioButton4.Location = New System.Drawing.Point(252, 4)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(98, 24)
        Me.RadioButton4.TabIndex = 85
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Mob No :"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.ForeColor = System.Drawing.Color.White
        Me.RadioButton3.Location = New System.Drawing.Point(5, 5)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(159, 24)
        Me.RadioButton3.TabIndex = 84
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Search Reg No :"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'cmbsearchregnoedit
        '
        Me.cmbsearchregnoedit.BackColor = System.Drawing.Color.White
        Me.cmbsearchregnoedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmbsearchregnoedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsearchregnoedit.Location = New System.Drawing.Point(163, 3)
        Me.cmbsearchregnoedit.Name = "cmbsearchregnoedit"
        Me.cmbsearchregnoedit.ReadOnly = True
        Me.cmbsearchregnoedit.Size = New System.Drawing.Size(84, 26)
        Me.cmbsearchregnoedit.TabIndex = 54
        '
        'cmbpatientmobnoedit
        '
        Me.cmbpatientmobnoedit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpatientmobnoedit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpatientmobnoedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbpatientmobnoedit.FormattingEnabled = True
        Me.cmbpatientmobnoedit.Location = New System.Drawing.Point(354, 4)
        Me.cmbpatientmobnoedit.Name = "cmbpatientmobnoedit"
        Me.cmbpatientmobnoedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbpatientmobnoedit.Size = New System.Drawing.Size(110, 24)
        Me.cmbpatientmobnoedit.TabIndex = 80
        '
        'dateofbirthedit
        '
        Me.dateofbirthedit.AccessibleRole = System.Windows.Forms.AccessibleRole.ScrollBar
        Me.dateofbirthedit.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dateofbirthedit.Location = New System.Drawing.Point(456, 295)
        Me.dateofbirthedit.Name = "dateofbirthedit"
        Me.dateofbirthedit.Size = New System.Drawing.Size(124, 24)
        Me.dateofbirthedit.TabIndex = 15
        Me.dateofbirthedit.Value = New Date(2024, 12, 30, 0, 0, 0, 0)
        '
        'cmbsexedit
        '
        Me.cmbsexedit.AllowDrop = True
        Me.cmbsexedit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbsexedit.BackColor = System.Drawing.Color.White
        Me.cmbsexedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsexedit.FormattingEnabled = True
        Me.cmbsexedit.Items.AddRange(New Object() {"MALE", "M", "FEMALE", "F"})
        Me.cmbsexedit.Location = New System.Drawing.Point(166, 348)
        Me.cmbsexedit.Name = "cmbsexedit"
        Me.cmbsexedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbsexedit.Size = New System.Drawing.Size(86, 24)
        Me.cmbsexedit.TabIndex = 17
        Me.cmbsexedit.Text = "MALE"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(3, 351)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(117, 20)
        Me.Label37.TabIndex = 77
        Me.Label37.Text = "Patient Gender"
        '
        'txtageedit
        '
        Me.txtageedit.BackColor = System.Drawing.Color.White
        Me.txtageedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtageedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtageedit.Location = New System.Drawing.Point(407, 321)
        Me.txtageedit.Name = "txtageedit"
        Me.txtageedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtageedit.Size = New System.Drawing.Size(43, 26)
        Me.txtageedit.TabIndex = 16
        Me.txtageedit.Text = "0"
        '
        'txtweightedit
        '
        Me.txtweightedit.BackColor = System.Drawing.Color.White
        Me.txtweightedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtweightedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtweightedit.ForeColor = System.Drawing.Color.Maroon
        Me.txtweightedit.Location = New System.Drawing.Point(448, 350)
        Me.txtweightedit.Name = "txtweightedit"
        Me.txtweightedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtweightedit.Size = New System.Drawing.Size(44, 26)
        Me.txtweightedit.TabIndex = 19
        Me.txtweightedit.Text = "0"
        '
        'Cmboccupationedit
        '
        Me.Cmboccupationedit.BackColor = System.Drawing.Color.White
        Me.Cmboccupationedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmboccupationedit.FormattingEnabled = True
        Me.Cmboccupationedit.Location = New System.Drawing.Point(166, 321)
        Me.Cmboccupationedit.Name = "Cmboccupationedit"
        Me.Cmboccupationedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmboccupationedit.Size = New System.Drawing.Size(158, 24)
        Me.Cmboccupationedit.TabIndex = 14
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(372, 352)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(58, 19)
        Me.Label39.TabIndex = 74
        Me.Label39.Text = "Weight :"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(257, 350)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(55, 19)
        Me.Label40.TabIndex = 73
        Me.Label40.Text = "Height :"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(397, 297)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(57, 19)
        Me.Label41.TabIndex = 72
        Me.Label41.Text = "D.O.B :"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(3, 324)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(90, 20)
        Me.Label42.TabIndex = 71
        Me.Label42.Text = "Occupation"
        '
        'txtmob1edit
        '
        Me.txtmob1edit.BackColor = System.Drawing.Color.White
        Me.txtmob1edit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmob1edit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmob1edit.Location = New System.Drawing.Point(166, 292)
        Me.txtmob1edit.Name = "txtmob1edit"
        Me.txtmob1edit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtmob1edit.Size = New System.Drawing.Size(225, 26)
        Me.txtmob1edit.TabIndex = 12
        Me.txtmob1edit.Text = " "
        '
        'txtstateedit
        '
        Me.txtstateedit.BackColor = System.Drawing.Color.White
        Me.txtstateedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtstateedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtstateedit.Location = New System.Drawing.Point(456, 264)
        Me.txtstateedit.Name = "txtstateedit"
        Me.txtstateedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtstateedit.Size = New System.Drawing.Size(252, 26)
        Me.txtstateedit.TabIndex = 11
        Me.txtstateedit.Text = " "
        '
        'txtcityedit
        '
        Me.txtcityedit.BackColor = System.Drawing.Color.White
        Me.txtcityedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcityedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcityedit.Location = New System.Drawing.Point(166, 264)
        Me.txtcityedit.Name = "txtcityedit"
        Me.txtcityedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtcityedit.Size = New System.Drawing.Size(225, 26)
        Me.txtcityedit.TabIndex = 10
        Me.txtcityedit.Text = " "
        '
        'txtaddressedit2
        '
        Me.txtaddressedit2.BackColor = System.Drawing.Color.White
        Me.txtaddressedit2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaddressedit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddressedit2.Location = New System.Drawing.Point(166, 234)
        Me.txtaddressedit2.Name = "txtaddressedit2"
        Me.txtaddressedit2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtaddressedit2.Size = New System.Drawing.Size(225, 26)
        Me.txtaddressedit2.TabIndex = 9
        Me.txtaddressedit2.Text = " "
        '
        'txtaddressedit1
        '
        Me.txtaddressedit1.BackColor = System.Drawing.Color.White
        Me.txtaddressedit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaddressedit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddressedit1.Location = New System.Drawing.Point(166, 206)
        Me.txtaddressedit1.Name = "txtaddressedit1"
        Me.txtaddressedit1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtaddressedit1.Size = New System.Drawing.Size(541, 26)
        Me.txtaddressedit1.TabIndex = 8
        Me.txtaddressedit1.Text = " "
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(3, 181)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(130, 20)
        Me.Label43.TabIndex = 68
        Me.Label43.Text = "Name of Relative"
        '
        'cmbselectrelectionedit
        '
        Me.cmbselectrelectionedit.BackColor = System.Drawing.Color.White
        Me.cmbselectrelectionedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbselectrelectionedit.FormattingEnabled = True
        Me.cmbselectrelectionedit.Items.AddRange(New Object() {"FATHER", "MOTHER", "HUSBAND", "WIFE", "PARENTS", "SELF", "C/O."})
        Me.cmbselectrelectionedit.Location = New System.Drawing.Point(166, 150)
        Me.cmbselectrelectionedit.Name = "cmbselectrelectionedit"
        Me.cmbselectrelectionedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbselectrelectionedit.Size = New System.Drawing.Size(198, 24)
        Me.cmbselectrelectionedit.TabIndex = 6
        Me.cmbselectrelectionedit.Text = "SELF"
        '
        'txtnameedit
        '
        Me.txtnameedit.BackColor = System.Drawing.Color.White
        Me.txtnameedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtnameedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnameedit.Location = New System.Drawing.Point(275, 120)
        Me.txtnameedit.Name = "txtnameedit"
        Me.txtnameedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtnameedit.Size = New System.Drawing.Size(432, 26)
        Me.txtnameedit.TabIndex = 5
        '
        'cmbcategoryofpatientedit
        '
        Me.cmbcategoryofpatientedit.BackColor = System.Drawing.Color.White
        Me.cmbcategoryofpatientedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbcategoryofpatientedit.FormattingEnabled = True
        Me.cmbcategoryofpatientedit.Items.AddRange(New Object() {"GENERAL", "INSURANCE", "GOV"})
        Me.cmbcategoryofpatientedit.Location = New System.Drawing.Point(165, 92)
        Me.cmbcategoryofpatientedit.Name = "cmbcategoryofpatientedit"
        Me.cmbcategoryofpatientedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbcategoryofpatientedit.Size = New System.Drawing.Size(107, 24)
        Me.cmbcategoryofpatientedit.TabIndex = 4
        Me.cmbcategoryofpatientedit.Text = "GENERAL"
        '
        'cmbrefedit
        '
        Me.cmbrefedit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrefedit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbrefedit.BackColor = System.Drawing.Color.White
        Me.cmbrefedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrefedit.FormattingEnabled = True
        Me.cmbrefedit.Location = New System.Drawing.Point(165, 66)
        Me.cmbrefedit.Name = "cmbrefedit"
        Me.cmbrefedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbrefedit.Size = New System.Drawing.Size(200, 24)
        Me.cmbrefedit.TabIndex = 3
        '
        'txtregidedit
        '
        Me.txtregidedit.BackColor = System.Drawing.Color.White
        Me.txtregidedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtregidedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtregidedit.Location = New System.Drawing.Point(516, 39)
        Me.txtregidedit.Name = "txtregidedit"
        Me.txtregidedit.ReadOnly = True
        Me.txtregidedit.Size = New System.Drawing.Size(68, 22)
        Me.txtregidedit.TabIndex = 2
        Me.txtregidedit.Text = "0"
        Me.txtregidedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CMBgroupedit
        '
        Me.CMBgroupedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMBgroupedit.FormattingEnabled = True
        Me.CMBgroupedit.Items.AddRange(New Object() {"NEW", "OLD"})
        Me.CMBgroupedit.Location = New System.Drawing.Point(165, 41)
        Me.CMBgroupedit.Name = "CMBgroupedit"
        Me.CMBgroupedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CMBgroupedit.Size = New System.Drawing.Size(116, 24)
        Me.CMBgroupedit.TabIndex = 0
        Me.CMBgroupedit.Text = "NEW"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(4, 298)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(133, 20)
        Me.Label44.TabIndex = 59
        Me.Label44.Text = "Patient Mobile No"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(398, 267)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(47, 19)
        Me.Label45.TabIndex = 57
        Me.Label45.Text = "State :"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(4, 265)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(81, 20)
        Me.Label46.TabIndex = 55
        Me.Label46.Text = "City Name"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(4, 207)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(135, 20)
        Me.Label47.TabIndex = 53
        Me.Label47.Text = "Patient Address 1"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(3, 123)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(175, 19)
        Me.Label49.TabIndex = 49
        Me.Label49.Text = "Title And Patient Name :"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(4, 69)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(57, 20)
        Me.Label51.TabIndex = 45
        Me.Label51.Text = "Ref By"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(447, 40)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(64, 19)
        Me.Label52.TabIndex = 42
        Me.Label52.Text = "Reg No :"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(285, 42)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(45, 19)
        Me.Label53.TabIndex = 41
        Me.Label53.Text = "Date :"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.LavenderBlush
        Me.TabPage3.Controls.Add(Me.Button16)
        Me.TabPage3.Controls.Add(Me.TextBox1)
        Me.TabPage3.Controls.Add(Me.DataGridView1registrationrpt)
        Me.TabPage3.Controls.Add(Me.Button6)
        Me.TabPage3.Controls.Add(Me.cmbregnamedelete)
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
    End Sub

End Class
