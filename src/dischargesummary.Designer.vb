<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dischargesummary
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RichTextBox1casetype = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox1treatmentgiven = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2conditiondisc = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox3furtheradvice = New System.Windows.Forms.RichTextBox()
        Me.DateTimePicker2operation = New System.Windows.Forms.DateTimePicker()
        Me.DataGridView1diagnocis = New System.Windows.Forms.DataGridView()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.RichTextBoxdisgnosis = New System.Windows.Forms.RichTextBox()
        Me.RichTextBoxhistory = New System.Windows.Forms.RichTextBox()
        Me.RichTextBoxce = New System.Windows.Forms.RichTextBox()
        Me.txtdischargetime = New System.Windows.Forms.DateTimePicker()
        Me.RichTextBox1remarks = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox1surgery = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox1anesthesia = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox1hospitalcourse = New System.Windows.Forms.RichTextBox()
        Me.cmbregno = New System.Windows.Forms.ComboBox()
        Me.txtipdno = New System.Windows.Forms.TextBox()
        Me.txtbed = New System.Windows.Forms.TextBox()
        Me.txtroomname = New System.Windows.Forms.TextBox()
        Me.txtgender = New System.Windows.Forms.TextBox()
        Me.txtcategory = New System.Windows.Forms.TextBox()
        Me.txtparentname = New System.Windows.Forms.TextBox()
        Me.txtdoctorconsult = New System.Windows.Forms.TextBox()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1disch = New System.Windows.Forms.DateTimePicker()
        Me.txtadmitdate = New System.Windows.Forms.DateTimePicker()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmbtime = New System.Windows.Forms.ComboBox()
        Me.chkoperationdate = New System.Windows.Forms.CheckBox()
        Me.txtadmittime = New System.Windows.Forms.TextBox()
        Me.cmbconsultant = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtentryno = New System.Windows.Forms.Label()
        Me.cmbentryno = New System.Windows.Forms.ComboBox()
        Me.txtpatientmob = New System.Windows.Forms.TextBox()
        Me.txtregmaxbillno = New System.Windows.Forms.TextBox()
        Me.txtweight = New System.Windows.Forms.TextBox()
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.chkhospitalcourse = New System.Windows.Forms.Label()
        Me.chkadvanceprint = New System.Windows.Forms.CheckBox()
        Me.txtdischargestatus = New System.Windows.Forms.TextBox()
        Me.cmbmedicine = New System.Windows.Forms.ComboBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridView1diagnocis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RichTextBox1casetype
        '
        Me.RichTextBox1casetype.Location = New System.Drawing.Point(10, 258)
        Me.RichTextBox1casetype.Name = "RichTextBox1casetype"
        Me.RichTextBox1casetype.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox1casetype.TabIndex = 0
        '
        'RichTextBox1treatmentgiven
        '
        Me.RichTextBox1treatmentgiven.Location = New System.Drawing.Point(350, 258)
        Me.RichTextBox1treatmentgiven.Name = "RichTextBox1treatmentgiven"
        Me.RichTextBox1treatmentgiven.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox1treatmentgiven.TabIndex = 1
        '
        'RichTextBox2conditiondisc
        '
        Me.RichTextBox2conditiondisc.Location = New System.Drawing.Point(690, 258)
        Me.RichTextBox2conditiondisc.Name = "RichTextBox2conditiondisc"
        Me.RichTextBox2conditiondisc.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox2conditiondisc.TabIndex = 2
        '
        'RichTextBox3furtheradvice
        '
        Me.RichTextBox3furtheradvice.Location = New System.Drawing.Point(10, 358)
        Me.RichTextBox3furtheradvice.Name = "RichTextBox3furtheradvice"
        Me.RichTextBox3furtheradvice.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox3furtheradvice.TabIndex = 3
        '
        'DateTimePicker2operation
        '
        Me.DateTimePicker2operation.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2operation.Location = New System.Drawing.Point(10, 8)
        Me.DateTimePicker2operation.Name = "DateTimePicker2operation"
        Me.DateTimePicker2operation.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker2operation.TabIndex = 4
        '
        'DataGridView1diagnocis
        '
        Me.DataGridView1diagnocis.AllowUserToAddRows = False
        Me.DataGridView1diagnocis.ColumnCount = 11
        Me.DataGridView1diagnocis.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1diagnocis.Location = New System.Drawing.Point(350, 358)
        Me.DataGridView1diagnocis.Name = "DataGridView1diagnocis"
        Me.DataGridView1diagnocis.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1diagnocis.TabIndex = 5
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(180, 8)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 6
        '
        'RichTextBoxdisgnosis
        '
        Me.RichTextBoxdisgnosis.Location = New System.Drawing.Point(10, 548)
        Me.RichTextBoxdisgnosis.Name = "RichTextBoxdisgnosis"
        Me.RichTextBoxdisgnosis.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBoxdisgnosis.TabIndex = 7
        '
        'RichTextBoxhistory
        '
        Me.RichTextBoxhistory.Location = New System.Drawing.Point(350, 548)
        Me.RichTextBoxhistory.Name = "RichTextBoxhistory"
        Me.RichTextBoxhistory.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBoxhistory.TabIndex = 8
        '
        'RichTextBoxce
        '
        Me.RichTextBoxce.Location = New System.Drawing.Point(690, 548)
        Me.RichTextBoxce.Name = "RichTextBoxce"
        Me.RichTextBoxce.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBoxce.TabIndex = 9
        '
        'txtdischargetime
        '
        Me.txtdischargetime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.txtdischargetime.Location = New System.Drawing.Point(350, 8)
        Me.txtdischargetime.Name = "txtdischargetime"
        Me.txtdischargetime.Size = New System.Drawing.Size(160, 20)
        Me.txtdischargetime.TabIndex = 10
        '
        'RichTextBox1remarks
        '
        Me.RichTextBox1remarks.Location = New System.Drawing.Point(10, 648)
        Me.RichTextBox1remarks.Name = "RichTextBox1remarks"
        Me.RichTextBox1remarks.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox1remarks.TabIndex = 11
        '
        'RichTextBox1surgery
        '
        Me.RichTextBox1surgery.Location = New System.Drawing.Point(350, 648)
        Me.RichTextBox1surgery.Name = "RichTextBox1surgery"
        Me.RichTextBox1surgery.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox1surgery.TabIndex = 12
        '
        'RichTextBox1anesthesia
        '
        Me.RichTextBox1anesthesia.Location = New System.Drawing.Point(690, 648)
        Me.RichTextBox1anesthesia.Name = "RichTextBox1anesthesia"
        Me.RichTextBox1anesthesia.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox1anesthesia.TabIndex = 13
        '
        'RichTextBox1hospitalcourse
        '
        Me.RichTextBox1hospitalcourse.Location = New System.Drawing.Point(10, 748)
        Me.RichTextBox1hospitalcourse.Name = "RichTextBox1hospitalcourse"
        Me.RichTextBox1hospitalcourse.Size = New System.Drawing.Size(330, 90)
        Me.RichTextBox1hospitalcourse.TabIndex = 14
        '
        'cmbregno
        '
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(520, 8)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbregno.TabIndex = 15
        '
        'txtipdno
        '
        Me.txtipdno.Location = New System.Drawing.Point(690, 8)
        Me.txtipdno.Name = "txtipdno"
        Me.txtipdno.Size = New System.Drawing.Size(160, 20)
        Me.txtipdno.TabIndex = 16
        '
        'txtbed
        '
        Me.txtbed.Location = New System.Drawing.Point(860, 8)
        Me.txtbed.Name = "txtbed"
        Me.txtbed.Size = New System.Drawing.Size(160, 20)
        Me.txtbed.TabIndex = 17
        '
        'txtroomname
        '
        Me.txtroomname.Location = New System.Drawing.Point(10, 38)
        Me.txtroomname.Name = "txtroomname"
        Me.txtroomname.Size = New System.Drawing.Size(160, 20)
        Me.txtroomname.TabIndex = 18
        '
        'txtgender
        '
        Me.txtgender.Location = New System.Drawing.Point(180, 38)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(160, 20)
        Me.txtgender.TabIndex = 19
        '
        'txtcategory
        '
        Me.txtcategory.Location = New System.Drawing.Point(350, 38)
        Me.txtcategory.Name = "txtcategory"
        Me.txtcategory.Size = New System.Drawing.Size(160, 20)
        Me.txtcategory.TabIndex = 20
        '
        'txtparentname
        '
        Me.txtparentname.Location = New System.Drawing.Point(520, 38)
        Me.txtparentname.Name = "txtparentname"
        Me.txtparentname.Size = New System.Drawing.Size(160, 20)
        Me.txtparentname.TabIndex = 21
        '
        'txtdoctorconsult
        '
        Me.txtdoctorconsult.Location = New System.Drawing.Point(690, 38)
        Me.txtdoctorconsult.Name = "txtdoctorconsult"
        Me.txtdoctorconsult.Size = New System.Drawing.Size(160, 20)
        Me.txtdoctorconsult.TabIndex = 22
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(860, 38)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 23
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(10, 68)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress.TabIndex = 24
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(180, 68)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 25
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(350, 68)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 20)
        Me.txtname.TabIndex = 26
        '
        'DateTimePicker1disch
        '
        Me.DateTimePicker1disch.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1disch.Location = New System.Drawing.Point(520, 68)
        Me.DateTimePicker1disch.Name = "DateTimePicker1disch"
        Me.DateTimePicker1disch.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1disch.TabIndex = 27
        '
        'txtadmitdate
        '
        Me.txtadmitdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtadmitdate.Location = New System.Drawing.Point(690, 68)
        Me.txtadmitdate.Name = "txtadmitdate"
        Me.txtadmitdate.Size = New System.Drawing.Size(160, 20)
        Me.txtadmitdate.TabIndex = 28
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(860, 68)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1.TabIndex = 29
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 11
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(350, 748)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 30
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(10, 98)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(160, 20)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Label15"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(180, 98)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(160, 20)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "Label16"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(350, 98)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(160, 20)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "Label17"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(520, 98)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(160, 20)
        Me.Label22.TabIndex = 34
        Me.Label22.Text = "Label22"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(690, 98)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 35
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(860, 98)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 36
        Me.Button3.Text = "Update Summary"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(10, 938)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox3.TabIndex = 37
        Me.GroupBox3.Text = "GroupBox3"
        '
        'cmbtime
        '
        Me.cmbtime.FormattingEnabled = True
        Me.cmbtime.Location = New System.Drawing.Point(10, 128)
        Me.cmbtime.Name = "cmbtime"
        Me.cmbtime.Size = New System.Drawing.Size(160, 21)
        Me.cmbtime.TabIndex = 38
        '
        'chkoperationdate
        '
        Me.chkoperationdate.Location = New System.Drawing.Point(180, 128)
        Me.chkoperationdate.Name = "chkoperationdate"
        Me.chkoperationdate.Size = New System.Drawing.Size(160, 20)
        Me.chkoperationdate.TabIndex = 39
        Me.chkoperationdate.Text = "Operationdate"
        Me.chkoperationdate.UseVisualStyleBackColor = True
        '
        'txtadmittime
        '
        Me.txtadmittime.Location = New System.Drawing.Point(350, 128)
        Me.txtadmittime.Name = "txtadmittime"
        Me.txtadmittime.Size = New System.Drawing.Size(160, 20)
        Me.txtadmittime.TabIndex = 40
        '
        'cmbconsultant
        '
        Me.cmbconsultant.FormattingEnabled = True
        Me.cmbconsultant.Location = New System.Drawing.Point(520, 128)
        Me.cmbconsultant.Name = "cmbconsultant"
        Me.cmbconsultant.Size = New System.Drawing.Size(160, 21)
        Me.cmbconsultant.TabIndex = 41
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(690, 128)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(160, 20)
        Me.Label28.TabIndex = 42
        Me.Label28.Text = "Label28"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(860, 128)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(160, 20)
        Me.Label29.TabIndex = 43
        Me.Label29.Text = "Label29"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(10, 158)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(160, 20)
        Me.Label30.TabIndex = 44
        Me.Label30.Text = "Label30"
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(180, 158)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(160, 20)
        Me.txtentryno.TabIndex = 45
        Me.txtentryno.Text = "txtentryno"
        '
        'cmbentryno
        '
        Me.cmbentryno.FormattingEnabled = True
        Me.cmbentryno.Location = New System.Drawing.Point(350, 158)
        Me.cmbentryno.Name = "cmbentryno"
        Me.cmbentryno.Size = New System.Drawing.Size(160, 21)
        Me.cmbentryno.TabIndex = 46
        '
        'txtpatientmob
        '
        Me.txtpatientmob.Location = New System.Drawing.Point(520, 158)
        Me.txtpatientmob.Name = "txtpatientmob"
        Me.txtpatientmob.Size = New System.Drawing.Size(160, 20)
        Me.txtpatientmob.TabIndex = 47
        '
        'txtregmaxbillno
        '
        Me.txtregmaxbillno.Location = New System.Drawing.Point(690, 158)
        Me.txtregmaxbillno.Name = "txtregmaxbillno"
        Me.txtregmaxbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtregmaxbillno.TabIndex = 48
        '
        'txtweight
        '
        Me.txtweight.Location = New System.Drawing.Point(860, 158)
        Me.txtweight.Name = "txtweight"
        Me.txtweight.Size = New System.Drawing.Size(160, 20)
        Me.txtweight.TabIndex = 49
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(10, 188)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregno.TabIndex = 50
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(180, 188)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(160, 20)
        Me.Label44.TabIndex = 51
        Me.Label44.Text = "Label44"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(350, 188)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(160, 20)
        Me.Label45.TabIndex = 52
        Me.Label45.Text = "Label45"
        '
        'chkhospitalcourse
        '
        Me.chkhospitalcourse.Location = New System.Drawing.Point(520, 188)
        Me.chkhospitalcourse.Name = "chkhospitalcourse"
        Me.chkhospitalcourse.Size = New System.Drawing.Size(160, 20)
        Me.chkhospitalcourse.TabIndex = 53
        Me.chkhospitalcourse.Text = "Hospitalcourse"
        '
        'chkadvanceprint
        '
        Me.chkadvanceprint.Location = New System.Drawing.Point(690, 188)
        Me.chkadvanceprint.Name = "chkadvanceprint"
        Me.chkadvanceprint.Size = New System.Drawing.Size(160, 20)
        Me.chkadvanceprint.TabIndex = 54
        Me.chkadvanceprint.Text = "Advanceprint"
        Me.chkadvanceprint.UseVisualStyleBackColor = True
        '
        'txtdischargestatus
        '
        Me.txtdischargestatus.Location = New System.Drawing.Point(860, 188)
        Me.txtdischargestatus.Name = "txtdischargestatus"
        Me.txtdischargestatus.Size = New System.Drawing.Size(160, 20)
        Me.txtdischargestatus.TabIndex = 55
        '
        'cmbmedicine
        '
        Me.cmbmedicine.FormattingEnabled = True
        Me.cmbmedicine.Location = New System.Drawing.Point(10, 218)
        Me.cmbmedicine.Name = "cmbmedicine"
        Me.cmbmedicine.Size = New System.Drawing.Size(160, 21)
        Me.cmbmedicine.TabIndex = 56
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(180, 218)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 57
        Me.Button4.Text = "Save Summary"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 218)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 58
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(520, 218)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(160, 25)
        Me.Button10.TabIndex = 59
        Me.Button10.Text = "Open Excel Summary"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(690, 218)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(160, 20)
        Me.Label46.TabIndex = 60
        Me.Label46.Text = "Label46"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(860, 218)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 61
        '
        'dischargesummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 700)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.cmbmedicine)
        Me.Controls.Add(Me.txtdischargestatus)
        Me.Controls.Add(Me.chkadvanceprint)
        Me.Controls.Add(Me.chkhospitalcourse)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.txtmanualregno)
        Me.Controls.Add(Me.txtweight)
        Me.Controls.Add(Me.txtregmaxbillno)
        Me.Controls.Add(Me.txtpatientmob)
        Me.Controls.Add(Me.cmbentryno)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.cmbconsultant)
        Me.Controls.Add(Me.txtadmittime)
        Me.Controls.Add(Me.chkoperationdate)
        Me.Controls.Add(Me.cmbtime)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtadmitdate)
        Me.Controls.Add(Me.DateTimePicker1disch)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.txtdoctorconsult)
        Me.Controls.Add(Me.txtparentname)
        Me.Controls.Add(Me.txtcategory)
        Me.Controls.Add(Me.txtgender)
        Me.Controls.Add(Me.txtroomname)
        Me.Controls.Add(Me.txtbed)
        Me.Controls.Add(Me.txtipdno)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.RichTextBox1hospitalcourse)
        Me.Controls.Add(Me.RichTextBox1anesthesia)
        Me.Controls.Add(Me.RichTextBox1surgery)
        Me.Controls.Add(Me.RichTextBox1remarks)
        Me.Controls.Add(Me.txtdischargetime)
        Me.Controls.Add(Me.RichTextBoxce)
        Me.Controls.Add(Me.RichTextBoxhistory)
        Me.Controls.Add(Me.RichTextBoxdisgnosis)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.DataGridView1diagnocis)
        Me.Controls.Add(Me.DateTimePicker2operation)
        Me.Controls.Add(Me.RichTextBox3furtheradvice)
        Me.Controls.Add(Me.RichTextBox2conditiondisc)
        Me.Controls.Add(Me.RichTextBox1treatmentgiven)
        Me.Controls.Add(Me.RichTextBox1casetype)
        Me.Name = "dischargesummary"
        Me.Text = "dischargesummary"
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.DataGridView1diagnocis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents cmbmedicine As System.Windows.Forms.ComboBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
End Class
