Partial Class registrationoldnouse
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(registrationoldnouse))
        Me.cmbcountrynameedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbcountrynameedit.FormattingEnabled = True
        Me.cmbcountrynameedit.Items.AddRange(New Object() {"India"})
        Me.cmbcountrynameedit.Location = New System.Drawing.Point(456, 232)
        Me.cmbcountrynameedit.Name = "cmbcountrynameedit"
        Me.cmbcountrynameedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbcountrynameedit.Size = New System.Drawing.Size(252, 26)
        Me.cmbcountrynameedit.TabIndex = 124
        Me.cmbcountrynameedit.Text = "India"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Gray
        Me.Label33.Location = New System.Drawing.Point(66, 571)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(94, 22)
        Me.Label33.TabIndex = 102
        Me.Label33.Text = "Bar-Code."
        '
        'txtbarcodeedit
        '
        Me.txtbarcodeedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtbarcodeedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbarcodeedit.Location = New System.Drawing.Point(165, 570)
        Me.txtbarcodeedit.Name = "txtbarcodeedit"
        Me.txtbarcodeedit.ReadOnly = True
        Me.txtbarcodeedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtbarcodeedit.Size = New System.Drawing.Size(113, 22)
        Me.txtbarcodeedit.TabIndex = 103
        Me.txtbarcodeedit.Text = "00"
        '
        'txtremarksedit
        '
        Me.txtremarksedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtremarksedit.Location = New System.Drawing.Point(166, 470)
        Me.txtremarksedit.Name = "txtremarksedit"
        Me.txtremarksedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtremarksedit.Size = New System.Drawing.Size(145, 37)
        Me.txtremarksedit.TabIndex = 24
        Me.txtremarksedit.Text = "."
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(397, 235)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(58, 19)
        Me.Label75.TabIndex = 123
        Me.Label75.Text = "Country"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(71, 474)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(91, 19)
        Me.Label38.TabIndex = 75
        Me.Label38.Text = "REMARKS :"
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
        Me.RadioButton2.Location = New System.Drawing.Point(379, 387)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(122, 22)
        Me.RadioButton2.TabIndex = 121
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Consultant  :"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'txtprbpmedit
        '
        Me.txtprbpmedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtprbpmedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprbpmedit.ForeColor = System.Drawing.Color.Maroon
        Me.txtprbpmedit.Location = New System.Drawing.Point(655, 359)
        Me.txtprbpmedit.Name = "txtprbpmedit"
        Me.txtprbpmedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtprbpmedit.Size = New System.Drawing.Size(51, 22)
        Me.txtprbpmedit.TabIndex = 120
        Me.txtprbpmedit.Text = "0"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(594, 362)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(65, 19)
        Me.Label71.TabIndex = 119
        Me.Label71.Text = "PRBPM."
        '
        'txtspo2edit
        '
        Me.txtspo2edit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtspo2edit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtspo2edit.ForeColor = System.Drawing.Color.Maroon
        Me.txtspo2edit.Location = New System.Drawing.Point(541, 361)
        Me.txtspo2edit.Name = "txtspo2edit"
        Me.txtspo2edit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtspo2edit.Size = New System.Drawing.Size(52, 22)
        Me.txtspo2edit.TabIndex = 118
        Me.txtspo2edit.Text = "0"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(493, 362)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(50, 19)
        Me.Label72.TabIndex = 117
        Me.Label72.Text = "SPO2:"
        '
        'cmbmaritalstatusedit
        '
        Me.cmbmaritalstatusedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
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
        Me.Label67.Location = New System.Drawing.Point(403, 154)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(104, 19)
        Me.Label67.TabIndex = 112
        Me.Label67.Text = "Marital Status : "
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(28, 96)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(134, 17)
        Me.Label29.TabIndex = 111
        Me.Label29.Text = "CATEGORY (TPA) :"
        '
        'txtnameofrelationedit
        '
        Me.txtnameofrelationedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtnameofrelationedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnameofrelationedit.Location = New System.Drawing.Point(166, 178)
        Me.txtnameofrelationedit.Name = "txtnameofrelationedit"
        Me.txtnameofrelationedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtnameofrelationedit.Size = New System.Drawing.Size(541, 22)
        Me.txtnameofrelationedit.TabIndex = 7
        Me.txtnameofrelationedit.Text = " "
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(31, 414)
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
        Me.Label54.Location = New System.Drawing.Point(84, 43)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(81, 19)
        Me.Label54.TabIndex = 109
        Me.Label54.Text = "NEW/OLD"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(326, 332)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(82, 19)
        Me.Label61.TabIndex = 107
        Me.Label61.Text = "AGE  Year :"
        '
        'txtnoed
        '
        Me.txtnoed.BackColor = System.Drawing.Color.Silver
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
        Me.Label59.BackColor = System.Drawing.Color.Silver
        Me.Label59.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(587, 67)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(81, 19)
        Me.Label59.TabIndex = 105
        Me.Label59.Text = "Patient No :"
        '
        'txtviewedit
        '
        Me.txtviewedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtviewedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtviewedit.Location = New System.Drawing.Point(296, 443)
        Me.txtviewedit.Name = "txtviewedit"
        Me.txtviewedit.ReadOnly = True
        Me.txtviewedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtviewedit.Size = New System.Drawing.Size(74, 24)
        Me.txtviewedit.TabIndex = 23
        Me.txtviewedit.Text = "0"
        '
        'cmbpatienttypeedit
        '
        Me.cmbpatienttypeedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbpatienttypeedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbpatienttypeedit.FormattingEnabled = True
        Me.cmbpatienttypeedit.Items.AddRange(New Object() {"IPD"})
        Me.cmbpatienttypeedit.Location = New System.Drawing.Point(166, 416)
        Me.cmbpatienttypeedit.Name = "cmbpatienttypeedit"
        Me.cmbpatienttypeedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbpatienttypeedit.Size = New System.Drawing.Size(205, 24)
        Me.cmbpatienttypeedit.TabIndex = 22
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(254, 446)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(43, 19)
        Me.Label19.TabIndex = 42
        Me.Label19.Text = "Total."
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(6, 154)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(146, 17)
        Me.Label23.TabIndex = 82
        Me.Label23.Text = "SELECT RELATION :"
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
        Me.Button4.BackColor = System.Drawing.Color.Silver
        Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(589, 581)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(115, 33)
        Me.Button4.TabIndex = 80
        Me.Button4.Text = "&Back"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Silver
        Me.Button3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(436, 581)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(157, 33)
        Me.Button3.TabIndex = 25
        Me.Button3.Text = "&Update & Print"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Blue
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
        Me.cmbbarcodeserach.Size = New System.Drawing.Size(95, 24)
        Me.cmbbarcodeserach.TabIndex = 83
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.ForeColor = System.Drawing.Color.Yellow
        Me.RadioButton5.Location = New System.Drawing.Point(482, 5)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(128, 24)
        Me.RadioButton5.TabIndex = 86
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Day Reg No."
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.ForeColor = System.Drawing.Color.Yellow
        Me.RadioButton4.Location = New System.Drawing.Point(257, 4)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(88, 24)
        Me.RadioButton4.TabIndex = 85
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Mob No"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.ForeColor = System.Drawing.Color.Yellow
        Me.RadioButton3.Location = New System.Drawing.Point(5, 5)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(149, 24)
        Me.RadioButton3.TabIndex = 84
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Search Reg No"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'cmbsearchregnoedit
        '
        Me.cmbsearchregnoedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbsearchregnoedit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cmbsearchregnoedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsearchregnoedit.Location = New System.Drawing.Point(163, 4)
        Me.cmbsearchregnoedit.Name = "cmbsearchregnoedit"
        Me.cmbsearchregnoedit.ReadOnly = True
        Me.cmbsearchregnoedit.Size = New System.Drawing.Size(86, 24)
        Me.cmbsearchregnoedit.TabIndex = 54
        '
        'cmbpatientmobnoedit
        '
        Me.cmbpatientmobnoedit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpatientmobnoedit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpatientmobnoedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbpatientmobnoedit.FormattingEnabled = True
        Me.cmbpatientmobnoedit.Location = New System.Drawing.Point(349, 5)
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
        Me.cmbsexedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbsexedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsexedit.FormattingEnabled = True
        Me.cmbsexedit.Items.AddRange(New Object() {"MALE", "M", "FEMALE", "F"})
        Me.cmbsexedit.Location = New System.Drawing.Point(166, 359)
        Me.cmbsexedit.Name = "cmbsexedit"
        Me.cmbsexedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbsexedit.Size = New System.Drawing.Size(200, 24)
        Me.cmbsexedit.TabIndex = 17
        Me.cmbsexedit.Text = "MALE"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(83, 362)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(78, 19)
        Me.Label37.TabIndex = 77
        Me.Label37.Text = "GENDER :"
        '
        'txtageedit
        '
        Me.txtageedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtageedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtageedit.Location = New System.Drawing.Point(410, 331)
        Me.txtageedit.Name = "txtageedit"
        Me.txtageedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtageedit.Size = New System.Drawing.Size(39, 22)
        Me.txtageedit.TabIndex = 16
        Me.txtageedit.Text = "0.00"
        '
        'txtweightedit
        '
        Me.txtweightedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtweightedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtweightedit.Location = New System.Drawing.Point(448, 361)
        Me.txtweightedit.Name = "txtweightedit"
        Me.txtweightedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtweightedit.Size = New System.Drawing.Size(44, 22)
        Me.txtweightedit.TabIndex = 19
        Me.txtweightedit.Text = "0.00"
        '
        'Cmboccupationedit
        '
        Me.Cmboccupationedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Cmboccupationedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmboccupationedit.FormattingEnabled = True
        Me.Cmboccupationedit.Location = New System.Drawing.Point(167, 329)
        Me.Cmboccupationedit.Name = "Cmboccupationedit"
        Me.Cmboccupationedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmboccupationedit.Size = New System.Drawing.Size(156, 24)
        Me.Cmboccupationedit.TabIndex = 14
        '
        'txtheightedit
        '
        Me.txtheightedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtheightedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtheightedit.Location = New System.Drawing.Point(324, 360)
        Me.txtheightedit.Name = "txtheightedit"
        Me.txtheightedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtheightedit.Size = New System.Drawing.Size(47, 22)
        Me.txtheightedit.TabIndex = 18
        Me.txtheightedit.Text = "0.00"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(372, 363)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(76, 19)
        Me.Label39.TabIndex = 74
        Me.Label39.Text = "WEIGHT :"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(253, 361)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(72, 19)
        Me.Label40.TabIndex = 73
        Me.Label40.Text = "HEIGHT :"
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
        Me.Label42.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(55, 332)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(109, 19)
        Me.Label42.TabIndex = 71
        Me.Label42.Text = "OCCUPATION"
        '
        'txtmob1edit
        '
        Me.txtmob1edit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtmob1edit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmob1edit.Location = New System.Drawing.Point(166, 296)
        Me.txtmob1edit.Name = "txtmob1edit"
        Me.txtmob1edit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtmob1edit.Size = New System.Drawing.Size(225, 22)
        Me.txtmob1edit.TabIndex = 12
        Me.txtmob1edit.Text = " "
        '
        'txtstateedit
        '
        Me.txtstateedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtstateedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtstateedit.Location = New System.Drawing.Point(456, 264)
        Me.txtstateedit.Name = "txtstateedit"
        Me.txtstateedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtstateedit.Size = New System.Drawing.Size(252, 22)
        Me.txtstateedit.TabIndex = 11
        Me.txtstateedit.Text = " "
        '
        'txtcityedit
        '
        Me.txtcityedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtcityedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcityedit.Location = New System.Drawing.Point(167, 264)
        Me.txtcityedit.Name = "txtcityedit"
        Me.txtcityedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtcityedit.Size = New System.Drawing.Size(224, 22)
        Me.txtcityedit.TabIndex = 10
        Me.txtcityedit.Text = " "
        '
        'txtaddressedit2
        '
        Me.txtaddressedit2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtaddressedit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddressedit2.Location = New System.Drawing.Point(166, 232)
        Me.txtaddressedit2.Name = "txtaddressedit2"
        Me.txtaddressedit2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtaddressedit2.Size = New System.Drawing.Size(225, 22)
        Me.txtaddressedit2.TabIndex = 9
        Me.txtaddressedit2.Text = " "
        '
        'txtaddressedit1
        '
        Me.txtaddressedit1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtaddressedit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddressedit1.Location = New System.Drawing.Point(166, 206)
        Me.txtaddressedit1.Name = "txtaddressedit1"
        Me.txtaddressedit1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtaddressedit1.Size = New System.Drawing.Size(541, 22)
        Me.txtaddressedit1.TabIndex = 8
        Me.txtaddressedit1.Text = " "
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(4, 181)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(157, 17)
        Me.Label43.TabIndex = 68
        Me.Label43.Text = "NAME OF RELATIVE :"
        '
        'cmbselectrelectionedit
        '
        Me.cmbselectrelectionedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbselectrelectionedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbselectrelectionedit.FormattingEnabled = True
        Me.cmbselectrelectionedit.Items.AddRange(New Object() {"FATHER", "MOTHER", "HUSBAND", "WIFE", "PARENTS", "SELF", "C/O."})
        Me.cmbselectrelectionedit.Location = New System.Drawing.Point(166, 150)
        Me.cmbselectrelectionedit.Name = "cmbselectrelectionedit"
        Me.cmbselectrelectionedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbselectrelectionedit.Size = New System.Drawing.Size(106, 24)
        Me.cmbselectrelectionedit.TabIndex = 6
        Me.cmbselectrelectionedit.Text = "SELF"
        '
        'txtnameedit
        '
        Me.txtnameedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtnameedit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnameedit.Location = New System.Drawing.Point(275, 120)
        Me.txtnameedit.Name = "txtnameedit"
        Me.txtnameedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtnameedit.Size = New System.Drawing.Size(432, 26)
        Me.txtnameedit.TabIndex = 5
        '
        'cmbcategoryofpatientedit
        '
        Me.cmbcategoryofpatientedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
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
        Me.cmbrefedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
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
        Me.txtregidedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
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
        Me.CMBgroupedit.Location = New System.Drawing.Point(166, 41)
        Me.CMBgroupedit.Name = "CMBgroupedit"
        Me.CMBgroupedit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CMBgroupedit.Size = New System.Drawing.Size(115, 24)
        Me.CMBgroupedit.TabIndex = 0
        Me.CMBgroupedit.Text = "NEW"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(111, 298)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(52, 19)
        Me.Label44.TabIndex = 59
        Me.Label44.Text = "MOB :"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(398, 265)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(53, 19)
        Me.Label45.TabIndex = 57
        Me.Label45.Text = "STATE"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(112, 265)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(51, 19)
        Me.Label46.TabIndex = 55
        Me.Label46.Text = "CITY :"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(73, 207)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(90, 19)
        Me.Label47.TabIndex = 53
        Me.Label47.Text = "ADDRESS  :"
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
        Me.Label51.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(99, 69)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(62, 19)
        Me.Label51.TabIndex = 45
        Me.Label51.Text = "REF BY"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(447, 40)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(74, 19)
        Me.Label52.TabIndex = 42
        Me.Label52.Text = "REG NO :"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(285, 42)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(54, 19)
        Me.Label53.TabIndex = 41
        Me.Label53.Text = "DATE :"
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
        Me.TabPage3.Size = New System.Drawing.Size(995, 616)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Delete Registration"
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Silver
        Me.Button16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button16.Location = New System.Drawing.Point(244, 2)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(185, 33)
        Me.Button16.TabIndex = 267
        Me.Button16.Text = "Today Registation "
        Me.Button16.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(236, 580)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(193, 26)
        Me.TextBox1.TabIndex = 127
        '
        'DataGridView1registrationrpt
        '
        Me.DataGridView1registrationrpt.AllowUserToAddRows = False
        Me.DataGridView1registrationrpt.BackgroundColor = System.Drawing.Color.LavenderBlush
        Me.DataGridView1registrationrpt.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView1registrationrpt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1registrationrpt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.Column3, Me.Column6, Me.Column9, Me.Column13})
        Me.DataGridView1registrationrpt.Location = New System.Drawing.Point(2, 42)
        Me.DataGridView1registrationrpt.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView1registrationrpt.Name = "DataGridView1registrationrpt"
        Me.DataGridView1registrationrpt.ReadOnly = True
        Me.DataGridView1registrationrpt.RowHeadersVisible = False
        Me.DataGridView1registrationrpt.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        Me.DataGridView1registrationrpt.Size = New System.Drawing.Size(704, 527)
        Me.DataGridView1registrationrpt.TabIndex = 7
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle4.Format = "dd/MM/yyyy"
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn2.HeaderText = "Reg Date"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 112
        '
        'Column3
        '
        Me.Column3.HeaderText = "Reg No"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Column6
        '
        Me.Column6.HeaderText = "Name patient"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 221
        '
        'Column9
        '
        Me.Column9.HeaderText = "Reg Bill No"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Width = 150
        '
        'Column13
        '
        Me.Column13.HeaderText = "Mob-1"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(572, 580)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(134, 26)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "&Back"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'cmbregnamedelete
        '
        Me.cmbregnamedelete.FormattingEnabled = True
        Me.cmbregnamedelete.Items.AddRange(New Object() {"REG NO", "BILL_NO", "NAME", "MOB NO 1"})
        Me.cmbregnamedelete.Location = New System.Drawing.Point(108, 580)
        Me.cmbregnamedelete.Name = "cmbregnamedelete"
        Me.cmbregnamedelete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbregnamedelete.Size = New System.Drawing.Size(125, 26)
        Me.cmbregnamedelete.TabIndex = 3
        Me.cmbregnamedelete.Text = "REG NO"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Blue
        Me.Label56.Location = New System.Drawing.Point(5, 583)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(104, 20)
        Me.Label56.TabIndex = 1
        Me.Label56.Text = "Select Type : "
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(440, 580)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(131, 26)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "&Delete"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.DateTimePicker4regdefulttoday)
        Me.TabPage4.Controls.Add(Me.lblpatientname)
        Me.TabPage4.Controls.Add(Me.lblpatientno)
        Me.TabPage4.Controls.Add(Me.Label137)
        Me.TabPage4.Controls.Add(Me.PictureBox1)
        Me.TabPage4.Controls.Add(Me.PictureBox4qrpayment)
        Me.TabPage4.Controls.Add(Me.CheckBox7)
        Me.TabPage4.Controls.Add(Me.txtyeartoday)
        Me.TabPage4.Controls.Add(Me.txtmonthtoday)
        Me.TabPage4.Controls.Add(Me.txtddtoday)
        Me.TabPage4.Controls.Add(Me.txtyearold)
        Me.TabPage4.Controls.Add(Me.txtmonthold)
        Me.TabPage4.Controls.Add(Me.txtddold)
        Me.TabPage4.Controls.Add(Me.Label136)
        Me.TabPage4.Controls.Add(Me.Label63)
        Me.TabPage4.Controls.Add(Me.chkautopatientnooff)
        Me.TabPage4.Controls.Add(Me.chkwhatsappon)
        Me.TabPage4.Controls.Add(Me.chkautoregno)
        Me.TabPage4.Controls.Add(Me.Button9)
        Me.TabPage4.Controls.Add(Me.Button8)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.Label62)
        Me.TabPage4.Controls.Add(Me.CheckBox1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 27)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(995, 616)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Setting...."
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(369, 592)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(104, 19)
        Me.Label24.TabIndex = 267
        Me.Label24.Text = "Defult Today ."
        '
        'DateTimePicker4regdefulttoday
        '
        Me.DateTimePicker4regdefulttoday.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker4regdefulttoday.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker4regdefulttoday.Location = New System.Drawing.Point(476, 590)
        Me.DateTimePicker4regdefulttoday.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker4regdefulttoday.Name = "DateTimePicker4regdefulttoday"
        Me.DateTimePicker4regdefulttoday.Size = New System.Drawing.Size(122, 22)
        Me.DateTimePicker4regdefulttoday.TabIndex = 263
        '
        'lblpatientname
        '
        Me.lblpatientname.AutoSize = True
        Me.lblpatientname.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpatientname.Location = New System.Drawing.Point(11, 590)
        Me.lblpatientname.Name = "lblpatientname"
        Me.lblpatientname.Size = New System.Drawing.Size(120, 19)
        Me.lblpatientname.TabIndex = 262
        Me.lblpatientname.Text = "PATIENT NAME"
        '
        'lblpatientno
        '
        Me.lblpatientno.AutoSize = True
        Me.lblpatientno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpatientno.Location = New System.Drawing.Point(364, 27)
        Me.lblpatientno.Name = "lblpatientno"
        Me.lblpatientno.Size = New System.Drawing.Size(58, 15)
        Me.lblpatientno.TabIndex = 261
        Me.lblpatientno.Text = "patientno"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(362, 6)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(41, 19)
        Me.Label137.TabIndex = 260
        Me.Label137.Text = "Time:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 67)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(701, 553)
        Me.PictureBox1.TabIndex = 45
        Me.PictureBox1.TabStop = False
        '
        'PictureBox4qrpayment
        '
        Me.PictureBox4qrpayment.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox4qrpayment.Location = New System.Drawing.Point(550, 67)
        Me.PictureBox4qrpayment.Name = "PictureBox4qrpayment"
        Me.PictureBox4qrpayment.Size = New System.Drawing.Size(154, 133)
        Me.PictureBox4qrpayment.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4qrpayment.TabIndex = 259
        Me.PictureBox4qrpayment.TabStop = False
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CheckBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox7.Location = New System.Drawing.Point(552, 47)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(166, 17)
        Me.CheckBox7.TabIndex = 258
        Me.CheckBox7.Text = "Qr Code On For Payment"
        Me.CheckBox7.UseVisualStyleBackColor = False
        '
        'txtyeartoday
        '
        Me.txtyeartoday.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtyeartoday.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
