Partial Class registrationoldnouse
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1edit As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2edit As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3edit As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        txtregno.Name = "txtregno"
        txtregno.ReadOnly = True
        txtregno.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtregno.Size = New System.Drawing.Size(72, 24)
        txtregno.TabIndex = 3
        txtregno.TabStop = False
        txtregno.Text = "0"
        cmbnewoldgroup.AutoCompleteCustomSource.AddRange(New String() {"GENERAL ", "EMERGENCY"})
        cmbnewoldgroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        cmbnewoldgroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbnewoldgroup.FormattingEnabled = True
        cmbnewoldgroup.Items.AddRange(New Object() {"NEW", "OLD"})
        cmbnewoldgroup.Location = New System.Drawing.Point(165, 7)
        cmbnewoldgroup.Name = "cmbnewoldgroup"
        cmbnewoldgroup.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmbnewoldgroup.Size = New System.Drawing.Size(98, 24)
        cmbnewoldgroup.TabIndex = 0
        cmbnewoldgroup.Text = "NEW"
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label11.Location = New System.Drawing.Point(110, 258)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(52, 19)
        Label11.TabIndex = 10
        Label11.Text = "MOB :"
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label10.Location = New System.Drawing.Point(404, 232)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(53, 19)
        Label10.TabIndex = 9
        Label10.Text = "STATE"
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label9.Location = New System.Drawing.Point(111, 230)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(51, 19)
        Label9.TabIndex = 8
        Label9.Text = "CITY :"
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label8.Location = New System.Drawing.Point(73, 175)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(87, 17)
        Label8.TabIndex = 7
        Label8.Text = "ADDRESS  :"
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label7.Location = New System.Drawing.Point(10, 120)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(146, 17)
        Label7.TabIndex = 6
        Label7.Text = "SELECT RELATION :"
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label5.Location = New System.Drawing.Point(33, 61)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(130, 17)
        Label5.TabIndex = 4
        Label5.Text = "CATEGORY (TPA):"
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label4.Location = New System.Drawing.Point(96, 34)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(62, 19)
        Label4.TabIndex = 3
        Label4.Text = "REF BY"
        regno.AutoSize = True
        regno.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        regno.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        regno.Location = New System.Drawing.Point(426, 9)
        regno.Name = "regno"
        regno.Size = New System.Drawing.Size(74, 19)
        regno.TabIndex = 2
        regno.Text = "REG NO :"
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label2.Location = New System.Drawing.Point(266, 9)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(54, 19)
        Label2.TabIndex = 1
        Label2.Text = "DATE :"
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label1.Location = New System.Drawing.Point(81, 9)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(81, 19)
        Label1.TabIndex = 0
        Label1.Text = "NEW/OLD"
        TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        TabPage2.Controls.Add(Button17)
        TabPage2.Controls.Add(CheckBox11)
        TabPage2.Controls.Add(GroupBox5)
        TabPage2.Controls.Add(cmbdiagnosisedit)
        TabPage2.Controls.Add(RadioButton6)
        TabPage2.Controls.Add(txtregfeeedit)
        TabPage2.Controls.Add(DataGridView3)
        TabPage2.Controls.Add(chkregfeeedit)
        TabPage2.Controls.Add(txtdrfeeedit)
        TabPage2.Controls.Add(CheckBox10)
        TabPage2.Controls.Add(CheckBox8)
        TabPage2.Controls.Add(Label145)
        TabPage2.Controls.Add(GroupBox4)
        TabPage2.Controls.Add(DateTimePicker4edittime)
        TabPage2.Controls.Add(Label139)
        TabPage2.Controls.Add(CheckBox6)
        TabPage2.Controls.Add(CheckBox4)
        TabPage2.Controls.Add(txtdayedit)
        TabPage2.Controls.Add(Label21)
        TabPage2.Controls.Add(txtmonthedit)
        TabPage2.Controls.Add(Label134)
        TabPage2.Controls.Add(Label85)
        TabPage2.Controls.Add(DateTimePicker1validuptoedit)
        TabPage2.Controls.Add(txtbillnoedit)
        TabPage2.Controls.Add(Label83)
        TabPage2.Controls.Add(txtyearedit)
        TabPage2.Controls.Add(cmbconsltantbyedit)
        TabPage2.Controls.Add(txtrefroomnoedit)
        TabPage2.Controls.Add(Label30)
        TabPage2.Controls.Add(GroupBox1)
        TabPage2.Controls.Add(Label20)
        TabPage2.Controls.Add(txtpaidfeeedit)
        TabPage2.Controls.Add(Button10)
        TabPage2.Controls.Add(txtmanualregedit)
        TabPage2.Controls.Add(Label78)
        TabPage2.Controls.Add(cmbcountrynameedit)
        TabPage2.Controls.Add(Label33)
        TabPage2.Controls.Add(txtbarcodeedit)
        TabPage2.Controls.Add(txtremarksedit)
        TabPage2.Controls.Add(Label75)
        TabPage2.Controls.Add(Label38)
        TabPage2.Controls.Add(cmbtitleedit)
        TabPage2.Controls.Add(RadioButton2)
        TabPage2.Controls.Add(txtprbpmedit)
        TabPage2.Controls.Add(Label71)
        TabPage2.Controls.Add(txtspo2edit)
        TabPage2.Controls.Add(Label72)
        TabPage2.Controls.Add(cmbmaritalstatusedit)
        TabPage2.Controls.Add(Label67)
        TabPage2.Controls.Add(Label29)
        TabPage2.Controls.Add(txtnameofrelationedit)
        TabPage2.Controls.Add(RadioButton1)
        TabPage2.Controls.Add(Label54)
        TabPage2.Controls.Add(Label61)
        TabPage2.Controls.Add(txtnoed)
        TabPage2.Controls.Add(Label59)
        TabPage2.Controls.Add(txtviewedit)
        TabPage2.Controls.Add(cmbpatienttypeedit)
        TabPage2.Controls.Add(Label19)
        TabPage2.Controls.Add(Label23)
        TabPage2.Controls.Add(datetimepikeredit)
        TabPage2.Controls.Add(Button4)
        TabPage2.Controls.Add(Button3)
        TabPage2.Controls.Add(Panel1)
        TabPage2.Controls.Add(dateofbirthedit)
        TabPage2.Controls.Add(cmbsexedit)
        TabPage2.Controls.Add(Label37)
        TabPage2.Controls.Add(txtageedit)
        TabPage2.Controls.Add(txtweightedit)
        TabPage2.Controls.Add(Cmboccupationedit)
        TabPage2.Controls.Add(txtheightedit)
        TabPage2.Controls.Add(Label39)
        TabPage2.Controls.Add(Label40)
        TabPage2.Controls.Add(Label41)
        TabPage2.Controls.Add(Label42)
        TabPage2.Controls.Add(txtmob1edit)
        TabPage2.Controls.Add(txtstateedit)
        TabPage2.Controls.Add(txtcityedit)
        TabPage2.Controls.Add(txtaddressedit2)
        TabPage2.Controls.Add(txtaddressedit1)
        TabPage2.Controls.Add(Label43)
        TabPage2.Controls.Add(cmbselectrelectionedit)
        TabPage2.Controls.Add(txtnameedit)
        TabPage2.Controls.Add(cmbcategoryofpatientedit)
        TabPage2.Controls.Add(cmbrefedit)
        TabPage2.Controls.Add(txtregidedit)
        TabPage2.Controls.Add(CMBgroupedit)
        TabPage2.Controls.Add(Label44)
        TabPage2.Controls.Add(Label45)
        TabPage2.Controls.Add(Label46)
        TabPage2.Controls.Add(Label47)
        TabPage2.Controls.Add(Label49)
        TabPage2.Controls.Add(Label51)
        TabPage2.Controls.Add(Label52)
        TabPage2.Controls.Add(Label53)
        TabPage2.Location = New System.Drawing.Point(4, 27)
        TabPage2.Name = "TabPage2"
        TabPage2.Padding = New System.Windows.Forms.Padding(3)
        TabPage2.Size = New System.Drawing.Size(995, 616)
        TabPage2.TabIndex = 1
        TabPage2.Text = "Edit Registration    ->"
        Button17.BackColor = System.Drawing.Color.Olive
        Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button17.ForeColor = System.Drawing.Color.Yellow
        Button17.Location = New System.Drawing.Point(868, 584)
        Button17.Margin = New System.Windows.Forms.Padding(4)
        Button17.Name = "Button17"
        Button17.Size = New System.Drawing.Size(124, 30)
        Button17.TabIndex = 271
        Button17.Text = "&New"
        Button17.UseVisualStyleBackColor = False
        CheckBox11.AutoSize = True
        CheckBox11.BackColor = System.Drawing.Color.White
        CheckBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CheckBox11.Location = New System.Drawing.Point(756, 588)
        CheckBox11.Name = "CheckBox11"
        CheckBox11.Size = New System.Drawing.Size(111, 20)
        CheckBox11.TabIndex = 266
        CheckBox11.Text = "Check To Edit"
        CheckBox11.UseVisualStyleBackColor = False
        GroupBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        GroupBox5.Controls.Add(ComboBox18)
        GroupBox5.Controls.Add(Button15)
        GroupBox5.Controls.Add(Label140)
        GroupBox5.Controls.Add(TextBox29)
        GroupBox5.Controls.Add(ComboBox17)
        GroupBox5.Controls.Add(Label143)
        GroupBox5.Controls.Add(Label144)
        GroupBox5.Location = New System.Drawing.Point(744, 454)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Size = New System.Drawing.Size(246, 130)
        GroupBox5.TabIndex = 252
        GroupBox5.TabStop = False
        GroupBox5.Text = "--"
        ComboBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        ComboBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBox18.FormattingEnabled = True
        ComboBox18.Items.AddRange(New Object() {"Bank", "A/c", "Phonepe", "Googlepe", "Bharatpe", "Upi", "Cheque", "DD/Draft"})
        ComboBox18.Location = New System.Drawing.Point(152, 63)
        ComboBox18.Name = "ComboBox18"
        ComboBox18.Size = New System.Drawing.Size(92, 26)
        ComboBox18.TabIndex = 252
        ComboBox18.Text = "Select"
        Button15.BackColor = System.Drawing.Color.Silver
        Button15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Button15.Location = New System.Drawing.Point(124, 87)
        Button15.Name = "Button15"
        Button15.Size = New System.Drawing.Size(121, 33)
        Button15.TabIndex = 266
        Button15.Text = "&Update"
        Button15.UseVisualStyleBackColor = False
        Label140.AutoSize = True
        Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label140.Location = New System.Drawing.Point(9, 67)
        Label140.Name = "Label140"
        Label140.Size = New System.Drawing.Size(152, 18)
        Label140.TabIndex = 253
        Label140.Text = "Online Payment Type."
        TextBox29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox29.Location = New System.Drawing.Point(150, 42)
        TextBox29.Name = "TextBox29"
        TextBox29.Size = New System.Drawing.Size(91, 20)
        TextBox29.TabIndex = 26
        TextBox29.Text = "0"
        ComboBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        ComboBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBox17.FormattingEnabled = True
        ComboBox17.Items.AddRange(New Object() {"ONLINE TO CASH", "CASH TO ONLINE"})
        ComboBox17.Location = New System.Drawing.Point(86, 10)
        ComboBox17.Name = "ComboBox17"
        ComboBox17.Size = New System.Drawing.Size(154, 26)
        ComboBox17.TabIndex = 237
        ComboBox17.Text = "Select"
        Label143.AutoSize = True
        Label143.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label143.Location = New System.Drawing.Point(6, 41)
        Label143.Name = "Label143"
        Label143.Size = New System.Drawing.Size(129, 18)
        Label143.TabIndex = 27
        Label143.Text = "CH/DD/CARD NO"
        Label144.AutoSize = True
        Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label144.Location = New System.Drawing.Point(6, 14)
        Label144.Name = "Label144"
        Label144.Size = New System.Drawing.Size(74, 18)
        Label144.TabIndex = 241
        Label144.Text = "Payment :"
        cmbdiagnosisedit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        cmbdiagnosisedit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        cmbdiagnosisedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        cmbdiagnosisedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbdiagnosisedit.FormattingEnabled = True
        cmbdiagnosisedit.Location = New System.Drawing.Point(166, 383)
        cmbdiagnosisedit.Name = "cmbdiagnosisedit"
        cmbdiagnosisedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmbdiagnosisedit.Size = New System.Drawing.Size(205, 32)
        cmbdiagnosisedit.TabIndex = 20
        cmbdiagnosisedit.Text = "NO ANY"
        RadioButton6.AutoSize = True
        RadioButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RadioButton6.Location = New System.Drawing.Point(3, 389)
        RadioButton6.Name = "RadioButton6"
        RadioButton6.Size = New System.Drawing.Size(165, 19)
        RadioButton6.TabIndex = 267
        RadioButton6.TabStop = True
        RadioButton6.Text = "Complaints By Pataint"
        RadioButton6.UseVisualStyleBackColor = True
        txtregfeeedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        txtregfeeedit.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtregfeeedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtregfeeedit.ForeColor = System.Drawing.Color.Red
        txtregfeeedit.Location = New System.Drawing.Point(548, 413)
        txtregfeeedit.Name = "txtregfeeedit"
        txtregfeeedit.Size = New System.Drawing.Size(46, 19)
        txtregfeeedit.TabIndex = 263
        txtregfeeedit.Text = "0"
        txtregfeeedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        DataGridView3.AllowUserToAddRows = False
        DataGridView3.BackgroundColor = System.Drawing.Color.White
        DataGridView3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Column29, Column31, Column30})
        DataGridView3.Location = New System.Drawing.Point(708, 1)
        DataGridView3.Name = "DataGridView3"
        DataGridView3.ReadOnly = True
        DataGridView3.RowHeadersVisible = False
        DataGridView3.Size = New System.Drawing.Size(285, 135)
        DataGridView3.TabIndex = 188
        DataGridViewCellStyle1edit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Column29.DefaultCellStyle = DataGridViewCellStyle1edit
        Column29.HeaderText = "Reg Date"
        Column29.Name = "Column29"
        Column29.ReadOnly = True
        Column29.Width = 105
        DataGridViewCellStyle2edit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Column31.DefaultCellStyle = DataGridViewCellStyle2edit
        Column31.HeaderText = "Reg No"
        Column31.Name = "Column31"
        Column31.ReadOnly = True
        DataGridViewCellStyle3edit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3edit.ForeColor = System.Drawing.Color.Maroon
        Column30.DefaultCellStyle = DataGridViewCellStyle3edit
        Column30.HeaderText = "Bill No"
        Column30.Name = "Column30"
        Column30.ReadOnly = True
        Column30.Width = 90
        chkregfeeedit.AutoSize = True
        chkregfeeedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        chkregfeeedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkregfeeedit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        chkregfeeedit.Location = New System.Drawing.Point(482, 415)
        chkregfeeedit.Name = "chkregfeeedit"
        chkregfeeedit.Size = New System.Drawing.Size(77, 16)
        chkregfeeedit.TabIndex = 266
        chkregfeeedit.Text = "Reg Free ."
        chkregfeeedit.UseVisualStyleBackColor = False
        txtdrfeeedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        txtdrfeeedit.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtdrfeeedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtdrfeeedit.ForeColor = System.Drawing.Color.Red
        txtdrfeeedit.Location = New System.Drawing.Point(659, 415)
        txtdrfeeedit.Name = "txtdrfeeedit"
        txtdrfeeedit.Size = New System.Drawing.Size(46, 15)
        txtdrfeeedit.TabIndex = 261
        txtdrfeeedit.Text = "0"
        txtdrfeeedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        CheckBox10.AutoSize = True
        CheckBox10.BackColor = System.Drawing.Color.White
        CheckBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CheckBox10.Location = New System.Drawing.Point(597, 414)
        CheckBox10.Name = "CheckBox10"
        CheckBox10.Size = New System.Drawing.Size(64, 17)
        CheckBox10.TabIndex = 265
        CheckBox10.Text = "Dr Fee"
        CheckBox10.UseVisualStyleBackColor = False
        CheckBox8.AutoSize = True
        CheckBox8.BackColor = System.Drawing.Color.White
        CheckBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CheckBox8.Location = New System.Drawing.Point(373, 417)
        CheckBox8.Name = "CheckBox8"
        CheckBox8.Size = New System.Drawing.Size(111, 20)
        CheckBox8.TabIndex = 258
        CheckBox8.Text = "Check To Edit"
        CheckBox8.UseVisualStyleBackColor = False
        Label145.AutoSize = True
        Label145.BackColor = System.Drawing.Color.White
        Label145.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label145.ForeColor = System.Drawing.Color.Maroon
        Label145.Location = New System.Drawing.Point(21, 515)
        Label145.Name = "Label145"
        Label145.Size = New System.Drawing.Size(143, 19)
        Label145.TabIndex = 257
        Label145.Text = "Complaints By Pataint"
        GroupBox4.BackColor = System.Drawing.Color.White
        GroupBox4.Controls.Add(txtlefteyeedit)
        GroupBox4.Controls.Add(Label143leedit)
        GroupBox4.Controls.Add(txtrighteyeedit)
        GroupBox4.Controls.Add(Label144reedit)
        GroupBox4.Location = New System.Drawing.Point(166, 515)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Size = New System.Drawing.Size(203, 53)
        GroupBox4.TabIndex = 256
        GroupBox4.TabStop = False
        GroupBox4.Text = "--"
        txtlefteyeedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        txtlefteyeedit.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtlefteyeedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtlefteyeedit.Location = New System.Drawing.Point(57, 28)
        txtlefteyeedit.Name = "txtlefteyeedit"
        txtlefteyeedit.Size = New System.Drawing.Size(141, 19)
        txtlefteyeedit.TabIndex = 241
        txtlefteyeedit.Text = "-"
        Label143leedit.AutoSize = True
        Label143leedit.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label143leedit.ForeColor = System.Drawing.Color.Maroon
        Label143leedit.Location = New System.Drawing.Point(3, 28)
        Label143leedit.Name = "Label143leedit"
        Label143leedit.Size = New System.Drawing.Size(37, 17)
        Label143leedit.TabIndex = 240
        Label143leedit.Text = "LE :"
        txtrighteyeedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        txtrighteyeedit.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtrighteyeedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtrighteyeedit.Location = New System.Drawing.Point(57, 5)
        txtrighteyeedit.Name = "txtrighteyeedit"
        txtrighteyeedit.Size = New System.Drawing.Size(141, 19)
        txtrighteyeedit.TabIndex = 239
        txtrighteyeedit.Text = "-"
        Label144reedit.AutoSize = True
        Label144reedit.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label144reedit.ForeColor = System.Drawing.Color.Maroon
        Label144reedit.Location = New System.Drawing.Point(4, 5)
        Label144reedit.Name = "Label144reedit"
        Label144reedit.Size = New System.Drawing.Size(38, 17)
        Label144reedit.TabIndex = 31
        Label144reedit.Text = "RE :"
        DateTimePicker4edittime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimePicker4edittime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        DateTimePicker4edittime.Location = New System.Drawing.Point(238, 593)
        DateTimePicker4edittime.Name = "DateTimePicker4edittime"
        DateTimePicker4edittime.Size = New System.Drawing.Size(73, 22)
        DateTimePicker4edittime.TabIndex = 255
        Label139.AutoSize = True
        Label139.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label139.ForeColor = System.Drawing.Color.Gray
        Label139.Location = New System.Drawing.Point(197, 596)
        Label139.Name = "Label139"
        Label139.Size = New System.Drawing.Size(38, 19)
        Label139.TabIndex = 254
        Label139.Text = "Time"
        CheckBox6.AutoSize = True
        CheckBox6.BackColor = System.Drawing.Color.White
        CheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CheckBox6.Location = New System.Drawing.Point(649, 333)
        CheckBox6.Name = "CheckBox6"
        CheckBox6.Size = New System.Drawing.Size(59, 17)
        CheckBox6.TabIndex = 253
        CheckBox6.Text = "Chk-2"
        CheckBox6.UseVisualStyleBackColor = False
        CheckBox4.AutoSize = True
        CheckBox4.BackColor = System.Drawing.Color.White
        CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CheckBox4.Location = New System.Drawing.Point(652, 298)
        CheckBox4.Name = "CheckBox4"
        CheckBox4.Size = New System.Drawing.Size(59, 17)
        CheckBox4.TabIndex = 252
        CheckBox4.Text = "Chk-1"
        CheckBox4.UseVisualStyleBackColor = False
        txtdayedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        txtdayedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtdayedit.Location = New System.Drawing.Point(605, 331)
        txtdayedit.Name = "txtdayedit"
        txtdayedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtdayedit.Size = New System.Drawing.Size(42, 22)
        txtdayedit.TabIndex = 251
        txtdayedit.Text = "0"
        Label21.AutoSize = True
        Label21.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label21.Location = New System.Drawing.Point(561, 332)
        Label21.Name = "Label21"
        Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label21.Size = New System.Drawing.Size(41, 19)
        Label21.TabIndex = 250
        Label21.Text = "Day :"
        txtmonthedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        txtmonthedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtmonthedit.Location = New System.Drawing.Point(509, 331)
        txtmonthedit.Name = "txtmonthedit"
        txtmonthedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtmonthedit.Size = New System.Drawing.Size(51, 22)
        txtmonthedit.TabIndex = 249
        txtmonthedit.Text = "0"
        Label134.AutoSize = True
        Label134.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label134.Location = New System.Drawing.Point(452, 332)
        Label134.Name = "Label134"
        Label134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label134.Size = New System.Drawing.Size(56, 19)
        Label134.TabIndex = 248
        Label134.Text = "Month :"
        Label85.AutoSize = True
        Label85.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label85.ForeColor = System.Drawing.Color.Gray
        Label85.Location = New System.Drawing.Point(3, 596)
        Label85.Name = "Label85"
        Label85.Size = New System.Drawing.Size(74, 19)
        Label85.TabIndex = 245
        Label85.Text = "Valid Upto"
        DateTimePicker1validuptoedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DateTimePicker1validuptoedit.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        DateTimePicker1validuptoedit.Location = New System.Drawing.Point(80, 594)
        DateTimePicker1validuptoedit.Margin = New System.Windows.Forms.Padding(4)
        DateTimePicker1validuptoedit.Name = "DateTimePicker1validuptoedit"
        DateTimePicker1validuptoedit.Size = New System.Drawing.Size(113, 22)
        DateTimePicker1validuptoedit.TabIndex = 244
        txtbillnoedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        txtbillnoedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtbillnoedit.Location = New System.Drawing.Point(659, 37)
        txtbillnoedit.Name = "txtbillnoedit"
        txtbillnoedit.ReadOnly = True
        txtbillnoedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtbillnoedit.Size = New System.Drawing.Size(49, 24)
        txtbillnoedit.TabIndex = 243
        txtbillnoedit.TabStop = False
        txtbillnoedit.Text = "0"
        Label83.AutoSize = True
        Label83.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label83.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label83.Location = New System.Drawing.Point(587, 40)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(63, 19)
        Label83.TabIndex = 242
        Label83.Text = "Bill NO :"
        txtyearedit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        txtyearedit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        txtyearedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        txtyearedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtyearedit.FormattingEnabled = True
        txtyearedit.Items.AddRange(New Object() {"YEARS", "MONTH", "DAY"})
        txtyearedit.Location = New System.Drawing.Point(581, 296)
        txtyearedit.Name = "txtyearedit"
        txtyearedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtyearedit.Size = New System.Drawing.Size(67, 23)
        txtyearedit.TabIndex = 241
        txtyearedit.Text = "YEARS"
        cmbconsltantbyedit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        cmbconsltantbyedit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        cmbconsltantbyedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        cmbconsltantbyedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbconsltantbyedit.FormattingEnabled = True
        cmbconsltantbyedit.Location = New System.Drawing.Point(490, 385)
        cmbconsltantbyedit.Name = "cmbconsltantbyedit"
        cmbconsltantbyedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmbconsltantbyedit.Size = New System.Drawing.Size(217, 24)
        cmbconsltantbyedit.TabIndex = 21
        txtrefroomnoedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        txtrefroomnoedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtrefroomnoedit.Location = New System.Drawing.Point(316, 489)
        txtrefroomnoedit.Name = "txtrefroomnoedit"
        txtrefroomnoedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtrefroomnoedit.Size = New System.Drawing.Size(58, 24)
        txtrefroomnoedit.TabIndex = 44
        txtrefroomnoedit.Text = "0"
        Label30.AutoSize = True
        Label30.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label30.Location = New System.Drawing.Point(17, 446)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(147, 22)
        Label30.TabIndex = 88
        Label30.Text = "Receive Fee Amt"
        GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        GroupBox1.Controls.Add(txtdisperedit)
        GroupBox1.Controls.Add(Label152)
        GroupBox1.Controls.Add(txtduesamtedit)
        GroupBox1.Controls.Add(txtchddcardedit)
        GroupBox1.Controls.Add(cmbotherreceiveedit)
        GroupBox1.Controls.Add(Label149)
        GroupBox1.Controls.Add(Label76)
        GroupBox1.Controls.Add(Label79)
        GroupBox1.Controls.Add(txtdiscountamtedit)
        GroupBox1.Controls.Add(txtotherreceiveedit)
        GroupBox1.Controls.Add(Label80)
        GroupBox1.Controls.Add(Label150)
        GroupBox1.Controls.Add(txtcashpayedit)
        GroupBox1.Controls.Add(Label81)
        GroupBox1.Location = New System.Drawing.Point(461, 439)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(246, 142)
        GroupBox1.TabIndex = 240
        GroupBox1.TabStop = False
        GroupBox1.Text = "--"
        txtdisperedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        txtdisperedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtdisperedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtdisperedit.Location = New System.Drawing.Point(103, 3)
        txtdisperedit.Name = "txtdisperedit"
        txtdisperedit.Size = New System.Drawing.Size(26, 20)
        txtdisperedit.TabIndex = 250
        txtdisperedit.Text = "0"
        txtdisperedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label152.AutoSize = True
        Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label152.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Label152.Location = New System.Drawing.Point(128, 6)
        Label152.Name = "Label152"
        Label152.Size = New System.Drawing.Size(18, 15)
        Label152.TabIndex = 251
        Label152.Text = "%"
        txtduesamtedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        txtduesamtedit.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtduesamtedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtduesamtedit.ForeColor = System.Drawing.Color.Red
        txtduesamtedit.Location = New System.Drawing.Point(149, 27)
        txtduesamtedit.Name = "txtduesamtedit"
        txtduesamtedit.ReadOnly = True
        txtduesamtedit.Size = New System.Drawing.Size(91, 19)
        txtduesamtedit.TabIndex = 249
        txtduesamtedit.Text = "0"
        txtduesamtedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtchddcardedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        txtchddcardedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtchddcardedit.Location = New System.Drawing.Point(150, 122)
        txtchddcardedit.Name = "txtchddcardedit"
        txtchddcardedit.Size = New System.Drawing.Size(91, 20)
        txtchddcardedit.TabIndex = 26
        txtchddcardedit.Text = "0"
        cmbotherreceiveedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        cmbotherreceiveedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbotherreceiveedit.FormattingEnabled = True
        cmbotherreceiveedit.Items.AddRange(New Object() {"Bank", "A/c", "Phonepe", "Googlepe", "Bharatpe", "Upi", "Cheque", "DD/Draft"})
        cmbotherreceiveedit.Location = New System.Drawing.Point(149, 95)
        cmbotherreceiveedit.Name = "cmbotherreceiveedit"
        cmbotherreceiveedit.Size = New System.Drawing.Size(92, 26)
        cmbotherreceiveedit.TabIndex = 237
        cmbotherreceiveedit.Text = "Select"
        Label149.AutoSize = True
        Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label149.ForeColor = System.Drawing.Color.Red
        Label149.Location = New System.Drawing.Point(6, 26)
        Label149.Name = "Label149"
        Label149.Size = New System.Drawing.Size(73, 18)
        Label149.TabIndex = 248
        Label149.Text = "Dues Amt"
        Label76.AutoSize = True
        Label76.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label76.Location = New System.Drawing.Point(6, 121)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(129, 18)
        Label76.TabIndex = 27
        Label76.Text = "CH/DD/CARD NO"
        Label79.AutoSize = True
        Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label79.Location = New System.Drawing.Point(6, 99)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(152, 18)
        Label79.TabIndex = 241
        Label79.Text = "Online Payment Type."
        txtdiscountamtedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        txtdiscountamtedit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtdiscountamtedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtdiscountamtedit.Location = New System.Drawing.Point(150, 2)
        txtdiscountamtedit.Name = "txtdiscountamtedit"
        txtdiscountamtedit.Size = New System.Drawing.Size(90, 22)
        txtdiscountamtedit.TabIndex = 247
        txtdiscountamtedit.Text = "0"
        txtdiscountamtedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtotherreceiveedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        txtotherreceiveedit.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtotherreceiveedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtotherreceiveedit.Location = New System.Drawing.Point(149, 72)
        txtotherreceiveedit.Name = "txtotherreceiveedit"
        txtotherreceiveedit.Size = New System.Drawing.Size(91, 19)
        txtotherreceiveedit.TabIndex = 240
        txtotherreceiveedit.Text = "0"
        txtotherreceiveedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label80.AutoSize = True
        Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label80.Location = New System.Drawing.Point(6, 73)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(111, 18)
        Label80.TabIndex = 239
        Label80.Text = "Online Receive."
        Label150.AutoSize = True
        Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label150.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Label150.Location = New System.Drawing.Point(-2, 3)
        Label150.Name = "Label150"
        Label150.Size = New System.Drawing.Size(109, 18)
        Label150.TabIndex = 246
        Label150.Text = "Discount Amt"
        txtcashpayedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        txtcashpayedit.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtcashpayedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtcashpayedit.Location = New System.Drawing.Point(149, 50)
        txtcashpayedit.Name = "txtcashpayedit"
        txtcashpayedit.Size = New System.Drawing.Size(91, 19)
        txtcashpayedit.TabIndex = 238
        txtcashpayedit.Text = "0"
        txtcashpayedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Label81.AutoSize = True
        Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label81.Location = New System.Drawing.Point(6, 51)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(104, 18)
        Label81.TabIndex = 238
        Label81.Text = "Cash Receive."
        Label20.AutoSize = True
        Label20.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label20.Location = New System.Drawing.Point(317, 468)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(85, 21)
        Label20.TabIndex = 37
        Label20.Text = "Room No"
        txtpaidfeeedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        txtpaidfeeedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtpaidfeeedit.Location = New System.Drawing.Point(166, 444)
        txtpaidfeeedit.Name = "txtpaidfeeedit"
        txtpaidfeeedit.ReadOnly = True
        txtpaidfeeedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtpaidfeeedit.Size = New System.Drawing.Size(83, 24)
        txtpaidfeeedit.TabIndex = 0
        txtpaidfeeedit.Text = "0"
        Button10.BackColor = System.Drawing.Color.Silver
        Button10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Button10.Location = New System.Drawing.Point(312, 581)
        Button10.Name = "Button10"
        Button10.Size = New System.Drawing.Size(125, 33)
        Button10.TabIndex = 127
        Button10.Text = "&Re-Print"
        Button10.UseVisualStyleBackColor = False
        txtmanualregedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        txtmanualregedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtmanualregedit.Location = New System.Drawing.Point(475, 65)
        txtmanualregedit.Name = "txtmanualregedit"
        txtmanualregedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtmanualregedit.Size = New System.Drawing.Size(109, 24)
        txtmanualregedit.TabIndex = 126
        txtmanualregedit.Text = "0"
        Label78.AutoSize = True
        Label78.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label78.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label78.Location = New System.Drawing.Point(369, 69)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(110, 19)
        Label78.TabIndex = 125
        Label78.Text = "Manual Reg No."
        cmbcountrynameedit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        cmbcountrynameedit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        cmbcountrynameedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    End Sub

End Class
