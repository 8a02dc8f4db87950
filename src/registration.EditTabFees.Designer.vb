Partial Class registration
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()

        txtregno.RightToLeft = Windows.Forms.RightToLeft.No
        Me.txtregno.Size = New System.Drawing.Size(61, 24)
        Me.txtregno.TabIndex = 3
        Me.txtregno.TabStop = False
        Me.txtregno.Text = "0"
        '
        'cmbnewoldgroup
        '
        Me.cmbnewoldgroup.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        Me.cmbnewoldgroup.BackColor = System.Drawing.Color.White
        Me.cmbnewoldgroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbnewoldgroup.FormattingEnabled = True
        Me.cmbnewoldgroup.Items.AddRange(New Object() {"NEW", "OLD"})
        Me.cmbnewoldgroup.Location = New System.Drawing.Point(165, 7)
        Me.cmbnewoldgroup.Name = "cmbnewoldgroup"
        Me.cmbnewoldgroup.RightToLeft = Windows.Forms.RightToLeft.No
        Me.cmbnewoldgroup.Size = New System.Drawing.Size(98, 24)
        Me.cmbnewoldgroup.TabIndex = 0
        Me.cmbnewoldgroup.Text = "NEW"

        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label11.Location = New System.Drawing.Point(4, 258)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(125, 18)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Patient Mobile No"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label10.Location = New System.Drawing.Point(393, 233)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 19)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "STATE"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label9.Location = New System.Drawing.Point(5, 230)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 18)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "City Name"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label8.Location = New System.Drawing.Point(5, 175)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(123, 18)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Patient Address 1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label7.Location = New System.Drawing.Point(5, 120)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 18)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Select Relation"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(5, 61)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(133, 18)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "CATEGORY (TPA)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.Location = New System.Drawing.Point(5, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 18)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Ref By"
        '
        'regno
        '
        Me.regno.AutoSize = True
        Me.regno.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.regno.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.regno.Location = New System.Drawing.Point(426, 9)
        Me.regno.Name = "regno"
        Me.regno.Size = New System.Drawing.Size(74, 19)
        Me.regno.TabIndex = 2
        Me.regno.Text = "REG NO :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(266, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "DATE :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(5, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "NEW/OLD"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(lblfeetypeedit)
        Me.TabPage2.Controls.Add(Label193)
        Me.TabPage2.Controls.Add(Label187)
        Me.TabPage2.Controls.Add(Label186)
        Me.TabPage2.Controls.Add(Label185)
        Me.TabPage2.Controls.Add(Label184)
        Me.TabPage2.Controls.Add(Label183)
        Me.TabPage2.Controls.Add(Label182)
        Me.TabPage2.Controls.Add(Label181)
        Me.TabPage2.Controls.Add(Label180)
        Me.TabPage2.Controls.Add(Label179)
        Me.TabPage2.Controls.Add(Label178)
        Me.TabPage2.Controls.Add(Label177)
        Me.TabPage2.Controls.Add(Label176)
        Me.TabPage2.Controls.Add(Label175)
        Me.TabPage2.Controls.Add(Label174)
        Me.TabPage2.Controls.Add(Label173)
        Me.TabPage2.Controls.Add(txtheightedit)
        Me.TabPage2.Controls.Add(Label172)
        Me.TabPage2.Controls.Add(Button17)
        Me.TabPage2.Controls.Add(CheckBox11)
        Me.TabPage2.Controls.Add(GroupBox5)
        Me.TabPage2.Controls.Add(cmbdiagnosisedit)
        Me.TabPage2.Controls.Add(RadioButton6)
        Me.TabPage2.Controls.Add(txtregfeeedit)
        Me.TabPage2.Controls.Add(DataGridView3)
        Me.TabPage2.Controls.Add(chkregfeeedit)
        Me.TabPage2.Controls.Add(txtdrfeeedit)
        Me.TabPage2.Controls.Add(CheckBox10)
        Me.TabPage2.Controls.Add(CheckBox8)
        Me.TabPage2.Controls.Add(Label145)
        Me.TabPage2.Controls.Add(GroupBox4)
        Me.TabPage2.Controls.Add(DateTimePicker4edittime)
        Me.TabPage2.Controls.Add(Label139)
        Me.TabPage2.Controls.Add(CheckBox6)
        Me.TabPage2.Controls.Add(CheckBox4)
        Me.TabPage2.Controls.Add(txtdayedit)
        Me.TabPage2.Controls.Add(Label21)
        Me.TabPage2.Controls.Add(txtmonthedit)
        Me.TabPage2.Controls.Add(Label134)
        Me.TabPage2.Controls.Add(Label85)
        Me.TabPage2.Controls.Add(DateTimePicker1validuptoedit)
        Me.TabPage2.Controls.Add(txtbillnoedit)
        Me.TabPage2.Controls.Add(Label83)
        Me.TabPage2.Controls.Add(txtyearedit)
        Me.TabPage2.Controls.Add(cmbconsltantbyedit)
        Me.TabPage2.Controls.Add(txtrefroomnoedit)
        Me.TabPage2.Controls.Add(Label30)
        Me.TabPage2.Controls.Add(GroupBox1)
        Me.TabPage2.Controls.Add(Label20)
        Me.TabPage2.Controls.Add(txtpaidfeeedit)
        Me.TabPage2.Controls.Add(Button10)
        Me.TabPage2.Controls.Add(txtmanualregedit)
        Me.TabPage2.Controls.Add(Label78)
        Me.TabPage2.Controls.Add(cmbcountrynameedit)
        Me.TabPage2.Controls.Add(Label33)
        Me.TabPage2.Controls.Add(txtbarcodeedit)
        Me.TabPage2.Controls.Add(txtremarksedit)
        Me.TabPage2.Controls.Add(Label75)
        Me.TabPage2.Controls.Add(Label38)
        Me.TabPage2.Controls.Add(cmbtitleedit)
        Me.TabPage2.Controls.Add(RadioButton2)
        Me.TabPage2.Controls.Add(txtprbpmedit)
        Me.TabPage2.Controls.Add(Label71)
        Me.TabPage2.Controls.Add(txtspo2edit)
        Me.TabPage2.Controls.Add(Label72)
        Me.TabPage2.Controls.Add(cmbmaritalstatusedit)
        Me.TabPage2.Controls.Add(Label67)
        Me.TabPage2.Controls.Add(Label29)
        Me.TabPage2.Controls.Add(txtnameofrelationedit)
        Me.TabPage2.Controls.Add(RadioButton1)
        Me.TabPage2.Controls.Add(Label54)
        Me.TabPage2.Controls.Add(Label61)
        Me.TabPage2.Controls.Add(txtnoed)
        Me.TabPage2.Controls.Add(Label59)
        Me.TabPage2.Controls.Add(txtviewedit)
        Me.TabPage2.Controls.Add(cmbpatienttypeedit)
        Me.TabPage2.Controls.Add(Label19)
        Me.TabPage2.Controls.Add(Label23)
        Me.TabPage2.Controls.Add(datetimepikeredit)
        Me.TabPage2.Controls.Add(Button4)
        Me.TabPage2.Controls.Add(Button3)
        Me.TabPage2.Controls.Add(Panel1)
        Me.TabPage2.Controls.Add(dateofbirthedit)
        Me.TabPage2.Controls.Add(cmbsexedit)
        Me.TabPage2.Controls.Add(Label37)
        Me.TabPage2.Controls.Add(txtageedit)
        Me.TabPage2.Controls.Add(txtweightedit)
        Me.TabPage2.Controls.Add(Cmboccupationedit)
        Me.TabPage2.Controls.Add(Label39)
        Me.TabPage2.Controls.Add(Label40)
        Me.TabPage2.Controls.Add(Label41)
        Me.TabPage2.Controls.Add(Label42)
        Me.TabPage2.Controls.Add(txtmob1edit)
        Me.TabPage2.Controls.Add(txtstateedit)
        Me.TabPage2.Controls.Add(txtcityedit)
        Me.TabPage2.Controls.Add(txtaddressedit2)
        Me.TabPage2.Controls.Add(txtaddressedit1)
        Me.TabPage2.Controls.Add(Label43)
        Me.TabPage2.Controls.Add(cmbselectrelectionedit)
        Me.TabPage2.Controls.Add(txtnameedit)
        Me.TabPage2.Controls.Add(cmbcategoryofpatientedit)
        Me.TabPage2.Controls.Add(cmbrefedit)
        Me.TabPage2.Controls.Add(txtregidedit)
        Me.TabPage2.Controls.Add(CMBgroupedit)
        Me.TabPage2.Controls.Add(Label44)
        Me.TabPage2.Controls.Add(Label45)
        Me.TabPage2.Controls.Add(Label46)
        Me.TabPage2.Controls.Add(Label47)
        Me.TabPage2.Controls.Add(Label49)
        Me.TabPage2.Controls.Add(Label51)
        Me.TabPage2.Controls.Add(Label52)
        Me.TabPage2.Controls.Add(Label53)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(995, 616)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Edit Registration    ->"
        '
        'lblfeetypeedit
        '
        Me.lblfeetypeedit.AutoSize = True
        Me.lblfeetypeedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.lblfeetypeedit.ForeColor = System.Drawing.Color.Black
        Me.lblfeetypeedit.Location = New System.Drawing.Point(377, 443)
        Me.lblfeetypeedit.Name = "lblfeetypeedit"
        Me.lblfeetypeedit.Size = New System.Drawing.Size(17, 20)
        Me.lblfeetypeedit.TabIndex = 295
        Me.lblfeetypeedit.Text = ".."
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(147, 571)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(15, 19)
        Me.Label193.TabIndex = 294
        Me.Label193.Text = ":"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(148, 473)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(15, 19)
        Me.Label187.TabIndex = 288
        Me.Label187.Text = ":"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(148, 443)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(15, 19)
        Me.Label186.TabIndex = 287
        Me.Label186.Text = ":"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(149, 416)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(15, 19)
        Me.Label185.TabIndex = 286
        Me.Label185.Text = ":"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(493, 153)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(15, 19)
        Me.Label184.TabIndex = 285
        Me.Label184.Text = ":"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(148, 351)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(15, 19)
        Me.Label183.TabIndex = 284
        Me.Label183.Text = ":"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(148, 323)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(15, 19)
        Me.Label182.TabIndex = 283
        Me.Label182.Text = ":"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(148, 295)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(15, 19)
        Me.Label181.TabIndex = 282
        Me.Label181.Text = ":"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(149, 267)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(15, 19)
        Me.Label180.TabIndex = 281
        Me.Label180.Text = ":"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(148, 237)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(15, 19)
        Me.Label179.TabIndex = 280
        Me.Label179.Text = ":"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(148, 209)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(15, 19)
        Me.Label178.TabIndex = 279
        Me.Label178.Text = ":"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(147, 181)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(15, 19)
        Me.Label177.TabIndex = 278
        Me.Label177.Text = ":"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(147, 152)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(15, 19)
        Me.Label176.TabIndex = 277
        Me.Label176.Text = ":"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(147, 95)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(15, 19)
        Me.Label175.TabIndex = 276
        Me.Label175.Text = ":"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(147, 69)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(15, 19)
        Me.Label174.TabIndex = 275
        Me.Label174.Text = ":"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(147, 43)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(15, 19)
        Me.Label173.TabIndex = 274
        Me.Label173.Text = ":"
        '
        'txtheightedit
        '
        Me.txtheightedit.BackColor = System.Drawing.Color.White
        Me.txtheightedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtheightedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtheightedit.Location = New System.Drawing.Point(315, 348)
        Me.txtheightedit.Name = "txtheightedit"
        Me.txtheightedit.RightToLeft = Windows.Forms.RightToLeft.No
        Me.txtheightedit.Size = New System.Drawing.Size(49, 26)
        Me.txtheightedit.TabIndex = 273
        Me.txtheightedit.Text = "0"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(5, 233)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(135, 20)
        Me.Label172.TabIndex = 272
        Me.Label172.Text = "Patient Address 2"
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.White
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.Black
        Me.Button17.Location = New System.Drawing.Point(868, 584)
        Me.Button17.Margin = New System.Windows.Forms.Padding(4)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(124, 30)
        Me.Button17.TabIndex = 271
        Me.Button17.Text = "&New"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.BackColor = System.Drawing.Color.AliceBlue
        Me.CheckBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBox11.Location = New System.Drawing.Point(756, 588)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(111, 20)
        Me.CheckBox11.TabIndex = 266
        Me.CheckBox11.Text = "Check To Edit"
        Me.CheckBox11.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.ComboBox18)
        Me.GroupBox5.Controls.Add(Me.Button15)
        Me.GroupBox5.Controls.Add(Me.Label140)
        Me.GroupBox5.Controls.Add(Me.TextBox29)
        Me.GroupBox5.Controls.Add(Me.ComboBox17)
        Me.GroupBox5.Controls.Add(Me.Label143)
        Me.GroupBox5.Controls.Add(Me.Label144)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(744, 454)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(246, 130)
        Me.GroupBox5.TabIndex = 252
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "--"
        '
        'ComboBox18
        '
        Me.ComboBox18.BackColor = System.Drawing.Color.White
        Me.ComboBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"Bank", "A/c", "Phonepe", "Googlepe", "Bharatpe", "Upi", "Cheque", "DD/Draft"})
        Me.ComboBox18.Location = New System.Drawing.Point(150, 63)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(91, 26)
        Me.ComboBox18.TabIndex = 252
        Me.ComboBox18.Text = "Select"
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.White
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.Location = New System.Drawing.Point(121, 92)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(121, 33)
        Me.Button15.TabIndex = 266
        Me.Button15.Text = "&Update"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(0, 67)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(152, 18)
        Me.Label140.TabIndex = 253
        Me.Label140.Text = "Online Payment Type."
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.White
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(150, 42)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(91, 20)
        Me.TextBox29.TabIndex = 26
        Me.TextBox29.Text = "0"
        '
        'ComboBox17
        '
        Me.ComboBox17.BackColor = System.Drawing.Color.White
        Me.ComboBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"ONLINE TO CASH", "CASH TO ONLINE"})
        Me.ComboBox17.Location = New System.Drawing.Point(86, 10)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(154, 26)
        Me.ComboBox17.TabIndex = 237
        Me.ComboBox17.Text = "Select"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(0, 41)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(129, 18)
        Me.Label143.TabIndex = 27
        Me.Label143.Text = "CH/DD/CARD NO"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(1, 14)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(74, 18)
        Me.Label144.TabIndex = 241
        Me.Label144.Text = "Payment :"
        '
        'cmbdiagnosisedit
        '
        Me.cmbdiagnosisedit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdiagnosisedit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdiagnosisedit.BackColor = System.Drawing.Color.White
        Me.cmbdiagnosisedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdiagnosisedit.FormattingEnabled = True
        Me.cmbdiagnosisedit.Location = New System.Drawing.Point(166, 377)
        Me.cmbdiagnosisedit.Name = "cmbdiagnosisedit"
        Me.cmbdiagnosisedit.RightToLeft = Windows.Forms.RightToLeft.No
        Me.cmbdiagnosisedit.Size = New System.Drawing.Size(200, 32)
        Me.cmbdiagnosisedit.TabIndex = 20
        Me.cmbdiagnosisedit.Text = "NO ANY"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(3, 383)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(165, 19)
        Me.RadioButton6.TabIndex = 267
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Complaints By Pataint"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'txtregfeeedit
        '
        Me.txtregfeeedit.BackColor = System.Drawing.Color.White
        Me.txtregfeeedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtregfeeedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtregfeeedit.ForeColor = System.Drawing.Color.Red
        Me.txtregfeeedit.Location = New System.Drawing.Point(548, 414)
        Me.txtregfeeedit.Name = "txtregfeeedit"
        Me.txtregfeeedit.Size = New System.Drawing.Size(46, 22)
        Me.txtregfeeedit.TabIndex = 263
        Me.txtregfeeedit.Text = "0"
        Me.txtregfeeedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column29, Me.Column31, Me.Column30})
        Me.DataGridView3.Location = New System.Drawing.Point(708, 1)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.Size = New System.Drawing.Size(285, 135)
        Me.DataGridView3.TabIndex = 188
        '
        'Column29
        '
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Column29.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column29.HeaderText = "Reg Date"
        Me.Column29.Name = "Column29"
        Me.Column29.ReadOnly = True
        Me.Column29.Width = 105
        '
        'Column31
        '
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Column31.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column31.HeaderText = "Reg No"
        Me.Column31.Name = "Column31"
        Me.Column31.ReadOnly = True
        '
        'Column30
        '
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Maroon
        Me.Column30.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column30.HeaderText = "Bill No"
        Me.Column30.Name = "Column30"
        Me.Column30.ReadOnly = True
        Me.Column30.Width = 90
        '
        'chkregfeeedit
        '
        Me.chkregfeeedit.AutoSize = True
        Me.chkregfeeedit.BackColor = System.Drawing.Color.Transparent
        Me.chkregfeeedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkregfeeedit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkregfeeedit.Location = New System.Drawing.Point(482, 416)
        Me.chkregfeeedit.Name = "chkregfeeedit"
        Me.chkregfeeedit.Size = New System.Drawing.Size(77, 16)
        Me.chkregfeeedit.TabIndex = 266
        Me.chkregfeeedit.Text = "Reg Free ."
        Me.chkregfeeedit.UseVisualStyleBackColor = False
        '
        'txtdrfeeedit
        '
        Me.txtdrfeeedit.BackColor = System.Drawing.Color.White
        Me.txtdrfeeedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdrfeeedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdrfeeedit.ForeColor = System.Drawing.Color.Red
        Me.txtdrfeeedit.Location = New System.Drawing.Point(659, 414)
        Me.txtdrfeeedit.Name = "txtdrfeeedit"
        Me.txtdrfeeedit.Size = New System.Drawing.Size(46, 22)
        Me.txtdrfeeedit.TabIndex = 261
        Me.txtdrfeeedit.Text = "0"
        Me.txtdrfeeedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBox10.Location = New System.Drawing.Point(597, 415)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(64, 17)
        Me.CheckBox10.TabIndex = 265
        Me.CheckBox10.Text = "Dr Fee"
        Me.CheckBox10.UseVisualStyleBackColor = False
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBox8.Location = New System.Drawing.Point(373, 414)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(111, 20)
        Me.CheckBox8.TabIndex = 258
        Me.CheckBox8.Text = "Check To Edit"
        Me.CheckBox8.UseVisualStyleBackColor = False
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label145.ForeColor = System.Drawing.Color.Black
        Me.Label145.Location = New System.Drawing.Point(2, 519)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(164, 20)
        Me.Label145.TabIndex = 257
        Me.Label145.Text = "Complaints By Pataint"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox4.Controls.Add(Me.txtlefteyeedit)
        Me.GroupBox4.Controls.Add(Me.Label143leedit)
        Me.GroupBox4.Controls.Add(Me.txtrighteyeedit)
        Me.GroupBox4.Controls.Add(Me.Label144reedit)
        Me.GroupBox4.Location = New System.Drawing.Point(166, 515)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(203, 53)
        Me.GroupBox4.TabIndex = 256
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "--"
        '
        'txtlefteyeedit
        '
        Me.txtlefteyeedit.BackColor = System.Drawing.Color.White
        Me.txtlefteyeedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtlefteyeedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtlefteyeedit.Location = New System.Drawing.Point(57, 28)
        Me.txtlefteyeedit.Name = "txtlefteyeedit"
        Me.txtlefteyeedit.Size = New System.Drawing.Size(141, 22)
        Me.txtlefteyeedit.TabIndex = 241
        '
        'Label143leedit
        '
        Me.Label143leedit.AutoSize = True
        Me.Label143leedit.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143leedit.ForeColor = System.Drawing.Color.Maroon
        Me.Label143leedit.Location = New System.Drawing.Point(3, 28)
        Me.Label143leedit.Name = "Label143leedit"
        Me.Label143leedit.Size = New System.Drawing.Size(37, 17)
        Me.Label143leedit.TabIndex = 240
        Me.Label143leedit.Text = "LE :"
        '
        'txtrighteyeedit
        '
        Me.txtrighteyeedit.BackColor = System.Drawing.Color.White
        Me.txtrighteyeedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrighteyeedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrighteyeedit.Location = New System.Drawing.Point(57, 5)
        Me.txtrighteyeedit.Name = "txtrighteyeedit"
        Me.txtrighteyeedit.Size = New System.Drawing.Size(141, 22)
        Me.txtrighteyeedit.TabIndex = 239
        '
        'Label144reedit
        '
        Me.Label144reedit.AutoSize = True
        Me.Label144reedit.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144reedit.ForeColor = System.Drawing.Color.Maroon
        Me.Label144reedit.Location = New System.Drawing.Point(4, 5)
        Me.Label144reedit.Name = "Label144reedit"
        Me.Label144reedit.Size = New System.Drawing.Size(38, 17)
        Me.Label144reedit.TabIndex = 31
        Me.Label144reedit.Text = "RE :"
        '
        'DateTimePicker4edittime
        '
        Me.DateTimePicker4edittime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker4edittime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker4edittime.Location = New System.Drawing.Point(238, 593)
        Me.DateTimePicker4edittime.Name = "DateTimePicker4edittime"
        Me.DateTimePicker4edittime.Size = New System.Drawing.Size(73, 22)
        Me.DateTimePicker4edittime.TabIndex = 255
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.Gray
        Me.Label139.Location = New System.Drawing.Point(197, 596)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(38, 19)
        Me.Label139.TabIndex = 254
        Me.Label139.Text = "Time"
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.ForeColor = System.Drawing.Color.Black
        Me.CheckBox6.Location = New System.Drawing.Point(651, 327)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox6.TabIndex = 253
        Me.CheckBox6.Text = "Chk-2"
        Me.CheckBox6.UseVisualStyleBackColor = False
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.ForeColor = System.Drawing.Color.Black
        Me.CheckBox4.Location = New System.Drawing.Point(650, 298)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox4.TabIndex = 252
        Me.CheckBox4.Text = "Chk-1"
        Me.CheckBox4.UseVisualStyleBackColor = False
        '
        'txtdayedit
        '
        Me.txtdayedit.BackColor = System.Drawing.Color.White
        Me.txtdayedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdayedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdayedit.Location = New System.Drawing.Point(605, 321)
        Me.txtdayedit.Name = "txtdayedit"
        Me.txtdayedit.RightToLeft = Windows.Forms.RightToLeft.No
        Me.txtdayedit.Size = New System.Drawing.Size(42, 26)
        Me.txtdayedit.TabIndex = 251
        Me.txtdayedit.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(561, 324)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(41, 19)
        Me.Label21.TabIndex = 250
        Me.Label21.Text = "Day :"
        '
        'txtmonthedit
        '
        Me.txtmonthedit.BackColor = System.Drawing.Color.White
        Me.txtmonthedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmonthedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmonthedit.Location = New System.Drawing.Point(509, 321)
        Me.txtmonthedit.Name = "txtmonthedit"
        Me.txtmonthedit.RightToLeft = Windows.Forms.RightToLeft.No
        Me.txtmonthedit.Size = New System.Drawing.Size(51, 26)
        Me.txtmonthedit.TabIndex = 249
        Me.txtmonthedit.Text = "0"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(452, 324)
        Me.Label134.Name = "Label134"
        Me.Label134.RightToLeft = Windows.Forms.RightToLeft.No
        Me.Label134.Size = New System.Drawing.Size(56, 19)
        Me.Label134.TabIndex = 248
        Me.Label134.Text = "Month :"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Gray
        Me.Label85.Location = New System.Drawing.Point(3, 596)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(74, 19)
        Me.Label85.TabIndex = 245
        Me.Label85.Text = "Valid Upto"
        '
        'DateTimePicker1validuptoedit
        '
        Me.DateTimePicker1validuptoedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1validuptoedit.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1validuptoedit.Location = New System.Drawing.Point(80, 594)
        Me.DateTimePicker1validuptoedit.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker1validuptoedit.Name = "DateTimePicker1validuptoedit"
        Me.DateTimePicker1validuptoedit.Size = New System.Drawing.Size(113, 22)
        Me.DateTimePicker1validuptoedit.TabIndex = 244
        '
        'txtbillnoedit
        '
        Me.txtbillnoedit.BackColor = System.Drawing.Color.White
        Me.txtbillnoedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbillnoedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbillnoedit.Location = New System.Drawing.Point(659, 37)
        Me.txtbillnoedit.Name = "txtbillnoedit"
        Me.txtbillnoedit.ReadOnly = True
        Me.txtbillnoedit.RightToLeft = Windows.Forms.RightToLeft.No
        Me.txtbillnoedit.Size = New System.Drawing.Size(49, 24)
        Me.txtbillnoedit.TabIndex = 243
        Me.txtbillnoedit.TabStop = False
        Me.txtbillnoedit.Text = "0"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(587, 40)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(63, 19)
        Me.Label83.TabIndex = 242
        Me.Label83.Text = "Bill NO :"
        '
        'txtyearedit
        '
        Me.txtyearedit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtyearedit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txtyearedit.BackColor = System.Drawing.Color.White
        Me.txtyearedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyearedit.FormattingEnabled = True
        Me.txtyearedit.Items.AddRange(New Object() {"YEARS", "MONTH", "DAY"})
        Me.txtyearedit.Location = New System.Drawing.Point(581, 296)
        Me.txtyearedit.Name = "txtyearedit"
        Me.txtyearedit.RightToLeft = Windows.Forms.RightToLeft.No
        Me.txtyearedit.Size = New System.Drawing.Size(67, 23)
        Me.txtyearedit.TabIndex = 241
        Me.txtyearedit.Text = "YEARS"
        '
        'cmbconsltantbyedit
        '
        Me.cmbconsltantbyedit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbconsltantbyedit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbconsltantbyedit.BackColor = System.Drawing.Color.White
        Me.cmbconsltantbyedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbconsltantbyedit.FormattingEnabled = True
        Me.cmbconsltantbyedit.Location = New System.Drawing.Point(490, 380)
        Me.cmbconsltantbyedit.Name = "cmbconsltantbyedit"
        Me.cmbconsltantbyedit.RightToLeft = Windows.Forms.RightToLeft.No
        Me.cmbconsltantbyedit.Size = New System.Drawing.Size(217, 24)
        Me.cmbconsltantbyedit.TabIndex = 21
        '
        'txtrefroomnoedit
        '
        Me.txtrefroomnoedit.BackColor = System.Drawing.Color.White
        Me.txtrefroomnoedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtrefroomnoedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrefroomnoedit.Location = New System.Drawing.Point(321, 489)
        Me.txtrefroomnoedit.Name = "txtrefroomnoedit"
        Me.txtrefroomnoedit.RightToLeft = Windows.Forms.RightToLeft.No
        Me.txtrefroomnoedit.Size = New System.Drawing.Size(58, 24)
        Me.txtrefroomnoedit.TabIndex = 44
        Me.txtrefroomnoedit.Text = "0"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(4, 443)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(131, 20)
        Me.Label30.TabIndex = 88
        Me.Label30.Text = "Receive Fee Amt"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label192)
        Me.GroupBox1.Controls.Add(Me.Label191)
        Me.GroupBox1.Controls.Add(Me.Label190)
        Me.GroupBox1.Controls.Add(Me.Label189)
        Me.GroupBox1.Controls.Add(Me.Label188)
        Me.GroupBox1.Controls.Add(Me.txtdisperedit)
        Me.GroupBox1.Controls.Add(Me.Label152)
        Me.GroupBox1.Controls.Add(Me.txtduesamtedit)
        Me.GroupBox1.Controls.Add(Me.txtchddcardedit)
        Me.GroupBox1.Controls.Add(Me.cmbotherreceiveedit)
        Me.GroupBox1.Controls.Add(Me.Label149)
        Me.GroupBox1.Controls.Add(Me.Label76)
        Me.GroupBox1.Controls.Add(Me.Label79)
        Me.GroupBox1.Controls.Add(Me.txtdiscountamtedit)
        Me.GroupBox1.Controls.Add(Me.txtotherreceiveedit)
        Me.GroupBox1.Controls.Add(Me.Label80)
        Me.GroupBox1.Controls.Add(Me.Label150)
        Me.GroupBox1.Controls.Add(Me.txtcashpayedit)
        Me.GroupBox1.Controls.Add(Me.Label81)
        Me.GroupBox1.Location = New System.Drawing.Point(461, 439)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(247, 142)
        Me.GroupBox1.TabIndex = 240
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "--"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(135, 122)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(15, 19)
        Me.Label192.TabIndex = 293
        Me.Label192.Text = ":"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(135, 98)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(15, 19)
        Me.Label191.TabIndex = 292
        Me.Label191.Text = ":"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(137, 29)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(15, 19)
        Me.Label190.TabIndex = 291
        Me.Label190.Text = ":"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        End Sub
End Class
