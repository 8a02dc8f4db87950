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
        Me.lbl21DateTimePicker2operation = New System.Windows.Forms.Label()
        Me.DataGridView1diagnocis = New System.Windows.Forms.DataGridView()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox2 = New System.Windows.Forms.Label()
        Me.RichTextBoxdisgnosis = New System.Windows.Forms.RichTextBox()
        Me.RichTextBoxhistory = New System.Windows.Forms.RichTextBox()
        Me.RichTextBoxce = New System.Windows.Forms.RichTextBox()
        Me.txtdischargetime = New System.Windows.Forms.DateTimePicker()
        Me.lbl21txtdischargetime = New System.Windows.Forms.Label()
        Me.RichTextBox1remarks = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox1surgery = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox1anesthesia = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox1hospitalcourse = New System.Windows.Forms.RichTextBox()
        Me.cmbregno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbregno = New System.Windows.Forms.Label()
        Me.txtipdno = New System.Windows.Forms.TextBox()
        Me.lbl21txtipdno = New System.Windows.Forms.Label()
        Me.lbl21RichTextBox1remarks = New System.Windows.Forms.Label()
        Me.lbl21txtentryno = New System.Windows.Forms.Label()
        Me.txtbed = New System.Windows.Forms.TextBox()
        Me.lbl21txtbed = New System.Windows.Forms.Label()
        Me.txtroomname = New System.Windows.Forms.TextBox()
        Me.lbl21txtroomname = New System.Windows.Forms.Label()
        Me.txtgender = New System.Windows.Forms.TextBox()
        Me.lbl21txtgender = New System.Windows.Forms.Label()
        Me.txtcategory = New System.Windows.Forms.TextBox()
        Me.lbl21txtcategory = New System.Windows.Forms.Label()
        Me.txtparentname = New System.Windows.Forms.TextBox()
        Me.lbl21txtparentname = New System.Windows.Forms.Label()
        Me.txtdoctorconsult = New System.Windows.Forms.TextBox()
        Me.lbl21txtdoctorconsult = New System.Windows.Forms.Label()
        Me.txtregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregno = New System.Windows.Forms.Label()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.lbl21txtaddress = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.lbl21txtage = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl21txtname = New System.Windows.Forms.Label()
        Me.DateTimePicker1disch = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DateTimePicker1disch = New System.Windows.Forms.Label()
        Me.txtadmitdate = New System.Windows.Forms.DateTimePicker()
        Me.lbl21txtadmitdate = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lbl21TextBox1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmbtime = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtime = New System.Windows.Forms.Label()
        Me.chkoperationdate = New System.Windows.Forms.CheckBox()
        Me.txtadmittime = New System.Windows.Forms.TextBox()
        Me.lbl21txtadmittime = New System.Windows.Forms.Label()
        Me.cmbconsultant = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbconsultant = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtentryno = New System.Windows.Forms.Label()
        Me.cmbentryno = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbentryno = New System.Windows.Forms.Label()
        Me.txtpatientmob = New System.Windows.Forms.TextBox()
        Me.lbl21txtpatientmob = New System.Windows.Forms.Label()
        Me.txtregmaxbillno = New System.Windows.Forms.TextBox()
        Me.lbl21txtregmaxbillno = New System.Windows.Forms.Label()
        Me.txtweight = New System.Windows.Forms.TextBox()
        Me.lbl21txtweight = New System.Windows.Forms.Label()
        Me.txtmanualregno = New System.Windows.Forms.TextBox()
        Me.lbl21txtmanualregno = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.chkhospitalcourse = New System.Windows.Forms.Label()
        Me.chkadvanceprint = New System.Windows.Forms.CheckBox()
        Me.txtdischargestatus = New System.Windows.Forms.TextBox()
        Me.lbl21txtdischargestatus = New System.Windows.Forms.Label()
        Me.cmbmedicine = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbmedicine = New System.Windows.Forms.Label()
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
        Me.RichTextBox1casetype.Location = New System.Drawing.Point(10, 379)
        Me.RichTextBox1casetype.Name = "RichTextBox1casetype"
        Me.RichTextBox1casetype.Size = New System.Drawing.Size(330, 74)
        Me.RichTextBox1casetype.TabIndex = 0
        '
        'RichTextBox1treatmentgiven
        '
        Me.RichTextBox1treatmentgiven.Location = New System.Drawing.Point(350, 379)
        Me.RichTextBox1treatmentgiven.Name = "RichTextBox1treatmentgiven"
        Me.RichTextBox1treatmentgiven.Size = New System.Drawing.Size(330, 74)
        Me.RichTextBox1treatmentgiven.TabIndex = 1
        '
        'RichTextBox2conditiondisc
        '
        Me.RichTextBox2conditiondisc.Location = New System.Drawing.Point(690, 379)
        Me.RichTextBox2conditiondisc.Name = "RichTextBox2conditiondisc"
        Me.RichTextBox2conditiondisc.Size = New System.Drawing.Size(330, 74)
        Me.RichTextBox2conditiondisc.TabIndex = 2
        '
        'RichTextBox3furtheradvice
        '
        Me.RichTextBox3furtheradvice.Location = New System.Drawing.Point(10, 479)
        Me.RichTextBox3furtheradvice.Name = "RichTextBox3furtheradvice"
        Me.RichTextBox3furtheradvice.Size = New System.Drawing.Size(330, 74)
        Me.RichTextBox3furtheradvice.TabIndex = 3
        '
        'lbl21DateTimePicker2operation
        '
        Me.lbl21DateTimePicker2operation.AutoSize = True
        Me.lbl21DateTimePicker2operation.Location = New System.Drawing.Point(10, 9)
        Me.lbl21DateTimePicker2operation.Name = "lbl21DateTimePicker2operation"
        Me.lbl21DateTimePicker2operation.Text = "Operation Date"
        '
        'DateTimePicker2operation
        '
        Me.DateTimePicker2operation.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2operation.Location = New System.Drawing.Point(10, 23)
        Me.DateTimePicker2operation.Name = "DateTimePicker2operation"
        Me.DateTimePicker2operation.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker2operation.TabIndex = 4
        '
        'DataGridView1diagnocis
        '
        Me.DataGridView1diagnocis.AllowUserToAddRows = False
        Me.DataGridView1diagnocis.ColumnCount = 11
        Me.DataGridView1diagnocis.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1diagnocis.Location = New System.Drawing.Point(350, 463)
        Me.DataGridView1diagnocis.Name = "DataGridView1diagnocis"
        Me.DataGridView1diagnocis.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1diagnocis.TabIndex = 5
        '
        'lbl21TextBox2
        '
        Me.lbl21TextBox2.AutoSize = True
        Me.lbl21TextBox2.Location = New System.Drawing.Point(180, 9)
        Me.lbl21TextBox2.Name = "lbl21TextBox2"
        Me.lbl21TextBox2.Text = "Operation Type"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(180, 23)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(160, 20)
        Me.TextBox2.TabIndex = 6
        '
        'RichTextBoxdisgnosis
        '
        Me.RichTextBoxdisgnosis.Location = New System.Drawing.Point(10, 669)
        Me.RichTextBoxdisgnosis.Name = "RichTextBoxdisgnosis"
        Me.RichTextBoxdisgnosis.Size = New System.Drawing.Size(330, 74)
        Me.RichTextBoxdisgnosis.TabIndex = 7
        '
        'RichTextBoxhistory
        '
        Me.RichTextBoxhistory.Location = New System.Drawing.Point(350, 669)
        Me.RichTextBoxhistory.Name = "RichTextBoxhistory"
        Me.RichTextBoxhistory.Size = New System.Drawing.Size(330, 74)
        Me.RichTextBoxhistory.TabIndex = 8
        '
        'RichTextBoxce
        '
        Me.RichTextBoxce.Location = New System.Drawing.Point(690, 669)
        Me.RichTextBoxce.Name = "RichTextBoxce"
        Me.RichTextBoxce.Size = New System.Drawing.Size(330, 74)
        Me.RichTextBoxce.TabIndex = 9
        '
        'lbl21txtdischargetime
        '
        Me.lbl21txtdischargetime.AutoSize = True
        Me.lbl21txtdischargetime.Location = New System.Drawing.Point(350, 9)
        Me.lbl21txtdischargetime.Name = "lbl21txtdischargetime"
        Me.lbl21txtdischargetime.Text = "Discharge Time"
        '
        'txtdischargetime
        '
        Me.txtdischargetime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.txtdischargetime.Location = New System.Drawing.Point(350, 23)
        Me.txtdischargetime.Name = "txtdischargetime"
        Me.txtdischargetime.Size = New System.Drawing.Size(160, 20)
        Me.txtdischargetime.TabIndex = 10
        '
        'RichTextBox1remarks
        '
        Me.RichTextBox1remarks.Location = New System.Drawing.Point(10, 769)
        Me.RichTextBox1remarks.Name = "RichTextBox1remarks"
        Me.RichTextBox1remarks.Size = New System.Drawing.Size(330, 74)
        Me.RichTextBox1remarks.TabIndex = 11
        '
        'RichTextBox1surgery
        '
        Me.RichTextBox1surgery.Location = New System.Drawing.Point(350, 769)
        Me.RichTextBox1surgery.Name = "RichTextBox1surgery"
        Me.RichTextBox1surgery.Size = New System.Drawing.Size(330, 74)
        Me.RichTextBox1surgery.TabIndex = 12
        '
        'RichTextBox1anesthesia
        '
        Me.RichTextBox1anesthesia.Location = New System.Drawing.Point(690, 769)
        Me.RichTextBox1anesthesia.Name = "RichTextBox1anesthesia"
        Me.RichTextBox1anesthesia.Size = New System.Drawing.Size(330, 74)
        Me.RichTextBox1anesthesia.TabIndex = 13
        '
        'RichTextBox1hospitalcourse
        '
        Me.RichTextBox1hospitalcourse.Location = New System.Drawing.Point(10, 869)
        Me.RichTextBox1hospitalcourse.Name = "RichTextBox1hospitalcourse"
        Me.RichTextBox1hospitalcourse.Size = New System.Drawing.Size(330, 74)
        Me.RichTextBox1hospitalcourse.TabIndex = 14
        '
        'lbl21cmbregno
        '
        Me.lbl21cmbregno.AutoSize = True
        Me.lbl21cmbregno.Location = New System.Drawing.Point(520, 9)
        Me.lbl21cmbregno.Name = "lbl21cmbregno"
        Me.lbl21cmbregno.Text = "Reg No"
        '
        'cmbregno
        '
        Me.cmbregno.FormattingEnabled = True
        Me.cmbregno.Location = New System.Drawing.Point(520, 23)
        Me.cmbregno.Name = "cmbregno"
        Me.cmbregno.Size = New System.Drawing.Size(160, 21)
        Me.cmbregno.TabIndex = 15
        '
        'lbl21txtipdno
        '
        Me.lbl21txtipdno.AutoSize = True
        Me.lbl21txtipdno.Location = New System.Drawing.Point(690, 9)
        Me.lbl21txtipdno.Name = "lbl21txtipdno"
        Me.lbl21txtipdno.Text = "Reg Id"
        '
        'txtipdno
        '
        Me.txtipdno.Location = New System.Drawing.Point(690, 23)
        Me.txtipdno.Name = "txtipdno"
        Me.txtipdno.Text = "0"
        Me.txtipdno.Size = New System.Drawing.Size(160, 20)
        Me.txtipdno.TabIndex = 16
        '
        'lbl21txtbed
        '
        Me.lbl21txtbed.AutoSize = True
        Me.lbl21txtbed.Location = New System.Drawing.Point(860, 9)
        Me.lbl21txtbed.Name = "lbl21txtbed"
        Me.lbl21txtbed.Text = "Bed"
        '
        'txtbed
        '
        Me.txtbed.Location = New System.Drawing.Point(860, 23)
        Me.txtbed.Name = "txtbed"
        Me.txtbed.Size = New System.Drawing.Size(160, 20)
        Me.txtbed.TabIndex = 17
        '
        'lbl21txtroomname
        '
        Me.lbl21txtroomname.AutoSize = True
        Me.lbl21txtroomname.Location = New System.Drawing.Point(10, 54)
        Me.lbl21txtroomname.Name = "lbl21txtroomname"
        Me.lbl21txtroomname.Text = "Room Name"
        '
        'txtroomname
        '
        Me.txtroomname.Location = New System.Drawing.Point(10, 68)
        Me.txtroomname.Name = "txtroomname"
        Me.txtroomname.Size = New System.Drawing.Size(160, 20)
        Me.txtroomname.TabIndex = 18
        '
        'lbl21txtgender
        '
        Me.lbl21txtgender.AutoSize = True
        Me.lbl21txtgender.Location = New System.Drawing.Point(180, 54)
        Me.lbl21txtgender.Name = "lbl21txtgender"
        Me.lbl21txtgender.Text = "Gender"
        '
        'txtgender
        '
        Me.txtgender.Location = New System.Drawing.Point(180, 68)
        Me.txtgender.Name = "txtgender"
        Me.txtgender.Size = New System.Drawing.Size(160, 20)
        Me.txtgender.TabIndex = 19
        '
        'lbl21txtcategory
        '
        Me.lbl21txtcategory.AutoSize = True
        Me.lbl21txtcategory.Location = New System.Drawing.Point(350, 54)
        Me.lbl21txtcategory.Name = "lbl21txtcategory"
        Me.lbl21txtcategory.Text = "Category"
        '
        'txtcategory
        '
        Me.txtcategory.Location = New System.Drawing.Point(350, 68)
        Me.txtcategory.Name = "txtcategory"
        Me.txtcategory.Size = New System.Drawing.Size(160, 20)
        Me.txtcategory.TabIndex = 20
        '
        'lbl21txtparentname
        '
        Me.lbl21txtparentname.AutoSize = True
        Me.lbl21txtparentname.Location = New System.Drawing.Point(520, 54)
        Me.lbl21txtparentname.Name = "lbl21txtparentname"
        Me.lbl21txtparentname.Text = "Parent Name"
        '
        'txtparentname
        '
        Me.txtparentname.Location = New System.Drawing.Point(520, 68)
        Me.txtparentname.Name = "txtparentname"
        Me.txtparentname.Size = New System.Drawing.Size(160, 20)
        Me.txtparentname.TabIndex = 21
        '
        'lbl21txtdoctorconsult
        '
        Me.lbl21txtdoctorconsult.AutoSize = True
        Me.lbl21txtdoctorconsult.Location = New System.Drawing.Point(690, 54)
        Me.lbl21txtdoctorconsult.Name = "lbl21txtdoctorconsult"
        Me.lbl21txtdoctorconsult.Text = "Consultant"
        '
        'txtdoctorconsult
        '
        Me.txtdoctorconsult.Location = New System.Drawing.Point(690, 68)
        Me.txtdoctorconsult.Name = "txtdoctorconsult"
        Me.txtdoctorconsult.Size = New System.Drawing.Size(160, 20)
        Me.txtdoctorconsult.TabIndex = 22
        '
        'lbl21txtregno
        '
        Me.lbl21txtregno.AutoSize = True
        Me.lbl21txtregno.Location = New System.Drawing.Point(860, 54)
        Me.lbl21txtregno.Name = "lbl21txtregno"
        Me.lbl21txtregno.Text = "Reg No"
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(860, 68)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(160, 20)
        Me.txtregno.TabIndex = 23
        '
        'lbl21txtaddress
        '
        Me.lbl21txtaddress.AutoSize = True
        Me.lbl21txtaddress.Location = New System.Drawing.Point(10, 99)
        Me.lbl21txtaddress.Name = "lbl21txtaddress"
        Me.lbl21txtaddress.Text = "Address"
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(10, 113)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(160, 20)
        Me.txtaddress.TabIndex = 24
        '
        'lbl21txtage
        '
        Me.lbl21txtage.AutoSize = True
        Me.lbl21txtage.Location = New System.Drawing.Point(180, 99)
        Me.lbl21txtage.Name = "lbl21txtage"
        Me.lbl21txtage.Text = "Age"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(180, 113)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(160, 20)
        Me.txtage.TabIndex = 25
        '
        'lbl21txtname
        '
        Me.lbl21txtname.AutoSize = True
        Me.lbl21txtname.Location = New System.Drawing.Point(350, 99)
        Me.lbl21txtname.Name = "lbl21txtname"
        Me.lbl21txtname.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(350, 113)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(160, 20)
        Me.txtname.TabIndex = 26
        '
        'lbl21DateTimePicker1disch
        '
        Me.lbl21DateTimePicker1disch.AutoSize = True
        Me.lbl21DateTimePicker1disch.Location = New System.Drawing.Point(520, 99)
        Me.lbl21DateTimePicker1disch.Name = "lbl21DateTimePicker1disch"
        Me.lbl21DateTimePicker1disch.Text = "Discharge Date"
        '
        'DateTimePicker1disch
        '
        Me.DateTimePicker1disch.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1disch.Location = New System.Drawing.Point(520, 113)
        Me.DateTimePicker1disch.Name = "DateTimePicker1disch"
        Me.DateTimePicker1disch.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1disch.TabIndex = 27
        '
        'lbl21txtadmitdate
        '
        Me.lbl21txtadmitdate.AutoSize = True
        Me.lbl21txtadmitdate.Location = New System.Drawing.Point(690, 99)
        Me.lbl21txtadmitdate.Name = "lbl21txtadmitdate"
        Me.lbl21txtadmitdate.Text = "Admit Date"
        '
        'txtadmitdate
        '
        Me.txtadmitdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtadmitdate.Location = New System.Drawing.Point(690, 113)
        Me.txtadmitdate.Name = "txtadmitdate"
        Me.txtadmitdate.Size = New System.Drawing.Size(160, 20)
        Me.txtadmitdate.TabIndex = 28
        '
        'lbl21TextBox1
        '
        Me.lbl21TextBox1.AutoSize = True
        Me.lbl21TextBox1.Location = New System.Drawing.Point(860, 99)
        Me.lbl21TextBox1.Name = "lbl21TextBox1"
        Me.lbl21TextBox1.Text = "Days Admitted"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(860, 113)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1.TabIndex = 29
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnCount = 11
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(350, 853)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 30
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(10, 363)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(330, 16)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "INVESTIGATION"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(350, 363)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(330, 16)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "TREATMENT GIVEN:"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(690, 363)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(330, 16)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "CONDITION AT THE TIME OF DISCHARGE:"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(10, 463)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(330, 16)
        Me.Label22.TabIndex = 34
        Me.Label22.Text = "Further Advice :"
        '
        'Button2
        '
        Me.Button2.Visible = False
        Me.Button2.Location = New System.Drawing.Point(690, 143)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 35
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(860, 143)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 36
        Me.Button3.Text = "Update Summary"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Visible = False
        Me.GroupBox3.Location = New System.Drawing.Point(10, 1043)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox3.TabIndex = 37
        Me.GroupBox3.Text = "GroupBox3"
        '
        'lbl21cmbtime
        '
        Me.lbl21cmbtime.AutoSize = True
        Me.lbl21cmbtime.Location = New System.Drawing.Point(10, 174)
        Me.lbl21cmbtime.Name = "lbl21cmbtime"
        Me.lbl21cmbtime.Text = "Time"
        '
        'cmbtime
        '
        Me.cmbtime.FormattingEnabled = True
        Me.cmbtime.Location = New System.Drawing.Point(10, 188)
        Me.cmbtime.Name = "cmbtime"
        Me.cmbtime.Size = New System.Drawing.Size(160, 21)
        Me.cmbtime.TabIndex = 38
        '
        'chkoperationdate
        '
        Me.chkoperationdate.Visible = False
        Me.chkoperationdate.Location = New System.Drawing.Point(180, 188)
        Me.chkoperationdate.Name = "chkoperationdate"
        Me.chkoperationdate.Size = New System.Drawing.Size(160, 20)
        Me.chkoperationdate.TabIndex = 39
        Me.chkoperationdate.Text = "Operationdate"
        Me.chkoperationdate.UseVisualStyleBackColor = True
        '
        'lbl21txtadmittime
        '
        Me.lbl21txtadmittime.AutoSize = True
        Me.lbl21txtadmittime.Location = New System.Drawing.Point(350, 174)
        Me.lbl21txtadmittime.Name = "lbl21txtadmittime"
        Me.lbl21txtadmittime.Text = "Admit Time"
        '
        'txtadmittime
        '
        Me.txtadmittime.Location = New System.Drawing.Point(350, 188)
        Me.txtadmittime.Name = "txtadmittime"
        Me.txtadmittime.Size = New System.Drawing.Size(160, 20)
        Me.txtadmittime.TabIndex = 40
        '
        'lbl21cmbconsultant
        '
        Me.lbl21cmbconsultant.AutoSize = True
        Me.lbl21cmbconsultant.Location = New System.Drawing.Point(520, 174)
        Me.lbl21cmbconsultant.Name = "lbl21cmbconsultant"
        Me.lbl21cmbconsultant.Text = "Dr Consultant"
        '
        'cmbconsultant
        '
        Me.cmbconsultant.FormattingEnabled = True
        Me.cmbconsultant.Location = New System.Drawing.Point(520, 188)
        Me.cmbconsultant.Name = "cmbconsultant"
        Me.cmbconsultant.Size = New System.Drawing.Size(160, 21)
        Me.cmbconsultant.TabIndex = 41
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(10, 653)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(330, 16)
        Me.Label28.TabIndex = 42
        Me.Label28.Text = "Diagnosis:"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(350, 653)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(330, 16)
        Me.Label29.TabIndex = 43
        Me.Label29.Text = "History :"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(690, 653)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(330, 16)
        Me.Label30.TabIndex = 44
        Me.Label30.Text = "C/E."
        '
        'txtentryno
        '
        Me.txtentryno.Location = New System.Drawing.Point(180, 233)
        Me.txtentryno.Name = "txtentryno"
        Me.txtentryno.Size = New System.Drawing.Size(160, 20)
        Me.txtentryno.TabIndex = 45
        Me.txtentryno.Text = "0"
        '
        'lbl21cmbentryno
        '
        Me.lbl21cmbentryno.AutoSize = True
        Me.lbl21cmbentryno.Location = New System.Drawing.Point(350, 219)
        Me.lbl21cmbentryno.Name = "lbl21cmbentryno"
        Me.lbl21cmbentryno.Text = "Entry No"
        '
        'cmbentryno
        '
        Me.cmbentryno.FormattingEnabled = True
        Me.cmbentryno.Location = New System.Drawing.Point(350, 233)
        Me.cmbentryno.Name = "cmbentryno"
        Me.cmbentryno.Size = New System.Drawing.Size(160, 21)
        Me.cmbentryno.TabIndex = 46
        '
        'lbl21txtpatientmob
        '
        Me.lbl21txtpatientmob.AutoSize = True
        Me.lbl21txtpatientmob.Location = New System.Drawing.Point(520, 219)
        Me.lbl21txtpatientmob.Name = "lbl21txtpatientmob"
        Me.lbl21txtpatientmob.Text = "Patient Mobile"
        '
        'txtpatientmob
        '
        Me.txtpatientmob.Location = New System.Drawing.Point(520, 233)
        Me.txtpatientmob.Name = "txtpatientmob"
        Me.txtpatientmob.Size = New System.Drawing.Size(160, 20)
        Me.txtpatientmob.TabIndex = 47
        '
        'lbl21txtregmaxbillno
        '
        Me.lbl21txtregmaxbillno.AutoSize = True
        Me.lbl21txtregmaxbillno.Location = New System.Drawing.Point(690, 219)
        Me.lbl21txtregmaxbillno.Name = "lbl21txtregmaxbillno"
        Me.lbl21txtregmaxbillno.Text = "Reg Max Bill No"
        '
        'txtregmaxbillno
        '
        Me.txtregmaxbillno.Location = New System.Drawing.Point(690, 233)
        Me.txtregmaxbillno.Name = "txtregmaxbillno"
        Me.txtregmaxbillno.Size = New System.Drawing.Size(160, 20)
        Me.txtregmaxbillno.TabIndex = 48
        '
        'lbl21txtweight
        '
        Me.lbl21txtweight.AutoSize = True
        Me.lbl21txtweight.Location = New System.Drawing.Point(860, 219)
        Me.lbl21txtweight.Name = "lbl21txtweight"
        Me.lbl21txtweight.Text = "Weight"
        '
        'txtweight
        '
        Me.txtweight.Location = New System.Drawing.Point(860, 233)
        Me.txtweight.Name = "txtweight"
        Me.txtweight.Size = New System.Drawing.Size(160, 20)
        Me.txtweight.TabIndex = 49
        '
        'lbl21txtmanualregno
        '
        Me.lbl21txtmanualregno.AutoSize = True
        Me.lbl21txtmanualregno.Location = New System.Drawing.Point(10, 264)
        Me.lbl21txtmanualregno.Name = "lbl21txtmanualregno"
        Me.lbl21txtmanualregno.Text = "Manual Reg No"
        '
        'txtmanualregno
        '
        Me.txtmanualregno.Location = New System.Drawing.Point(10, 278)
        Me.txtmanualregno.Name = "txtmanualregno"
        Me.txtmanualregno.Size = New System.Drawing.Size(160, 20)
        Me.txtmanualregno.TabIndex = 50
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(350, 753)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(330, 16)
        Me.Label44.TabIndex = 51
        Me.Label44.Text = "Surgery:"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(690, 753)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(330, 16)
        Me.Label45.TabIndex = 52
        Me.Label45.Text = "Anesthesia:"
        '
        'chkhospitalcourse
        '
        Me.chkhospitalcourse.Location = New System.Drawing.Point(10, 853)
        Me.chkhospitalcourse.Name = "chkhospitalcourse"
        Me.chkhospitalcourse.Size = New System.Drawing.Size(330, 16)
        Me.chkhospitalcourse.TabIndex = 53
        Me.chkhospitalcourse.Text = "Hospital Course:"
        '
        'chkadvanceprint
        '
        Me.chkadvanceprint.Location = New System.Drawing.Point(690, 278)
        Me.chkadvanceprint.Name = "chkadvanceprint"
        Me.chkadvanceprint.Size = New System.Drawing.Size(160, 20)
        Me.chkadvanceprint.TabIndex = 54
        Me.chkadvanceprint.Text = "Advance Print"
        Me.chkadvanceprint.UseVisualStyleBackColor = True
        '
        'lbl21txtdischargestatus
        '
        Me.lbl21txtdischargestatus.AutoSize = True
        Me.lbl21txtdischargestatus.Location = New System.Drawing.Point(860, 264)
        Me.lbl21txtdischargestatus.Name = "lbl21txtdischargestatus"
        Me.lbl21txtdischargestatus.Text = "Discharge Status"
        '
        'txtdischargestatus
        '
        Me.txtdischargestatus.Location = New System.Drawing.Point(860, 278)
        Me.txtdischargestatus.Name = "txtdischargestatus"
        Me.txtdischargestatus.Size = New System.Drawing.Size(160, 20)
        Me.txtdischargestatus.TabIndex = 55
        '
        'lbl21cmbmedicine
        '
        Me.lbl21cmbmedicine.Visible = False
        Me.lbl21cmbmedicine.AutoSize = True
        Me.lbl21cmbmedicine.Location = New System.Drawing.Point(10, 309)
        Me.lbl21cmbmedicine.Name = "lbl21cmbmedicine"
        Me.lbl21cmbmedicine.Text = "Medicine"
        '
        'cmbmedicine
        '
        Me.cmbmedicine.Visible = False
        Me.cmbmedicine.FormattingEnabled = True
        Me.cmbmedicine.Location = New System.Drawing.Point(10, 323)
        Me.cmbmedicine.Name = "cmbmedicine"
        Me.cmbmedicine.Size = New System.Drawing.Size(160, 21)
        Me.cmbmedicine.TabIndex = 56
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(180, 323)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 57
        Me.Button4.Text = "Save Summary"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 323)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 58
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(520, 323)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(160, 25)
        Me.Button10.TabIndex = 59
        Me.Button10.Text = "Open Excel Summary"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.Visible = False
        Me.Label46.Location = New System.Drawing.Point(690, 323)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(160, 20)
        Me.Label46.TabIndex = 60
        Me.Label46.Text = ""
        '
        'lbl21RichTextBox1remarks
        '
        Me.lbl21RichTextBox1remarks.AutoSize = True
        Me.lbl21RichTextBox1remarks.Location = New System.Drawing.Point(10, 753)
        Me.lbl21RichTextBox1remarks.Name = "lbl21RichTextBox1remarks"
        Me.lbl21RichTextBox1remarks.Text = "Remarks"
        '
        'lbl21txtentryno
        '
        Me.lbl21txtentryno.AutoSize = True
        Me.lbl21txtentryno.Location = New System.Drawing.Point(180, 219)
        Me.lbl21txtentryno.Name = "lbl21txtentryno"
        Me.lbl21txtentryno.Text = "Discharge No"
        '
        'ComboBox1
        '
        Me.ComboBox1.Visible = False
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(860, 323)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 61
        '
        'dischargesummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 805)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lbl21RichTextBox1remarks)
        Me.Controls.Add(Me.lbl21txtentryno)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.cmbmedicine)
        Me.Controls.Add(Me.lbl21cmbmedicine)
        Me.Controls.Add(Me.txtdischargestatus)
        Me.Controls.Add(Me.lbl21txtdischargestatus)
        Me.Controls.Add(Me.chkadvanceprint)
        Me.Controls.Add(Me.chkhospitalcourse)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.txtmanualregno)
        Me.Controls.Add(Me.lbl21txtmanualregno)
        Me.Controls.Add(Me.txtweight)
        Me.Controls.Add(Me.lbl21txtweight)
        Me.Controls.Add(Me.txtregmaxbillno)
        Me.Controls.Add(Me.lbl21txtregmaxbillno)
        Me.Controls.Add(Me.txtpatientmob)
        Me.Controls.Add(Me.lbl21txtpatientmob)
        Me.Controls.Add(Me.cmbentryno)
        Me.Controls.Add(Me.lbl21cmbentryno)
        Me.Controls.Add(Me.txtentryno)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.cmbconsultant)
        Me.Controls.Add(Me.lbl21cmbconsultant)
        Me.Controls.Add(Me.txtadmittime)
        Me.Controls.Add(Me.lbl21txtadmittime)
        Me.Controls.Add(Me.chkoperationdate)
        Me.Controls.Add(Me.cmbtime)
        Me.Controls.Add(Me.lbl21cmbtime)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lbl21TextBox1)
        Me.Controls.Add(Me.txtadmitdate)
        Me.Controls.Add(Me.lbl21txtadmitdate)
        Me.Controls.Add(Me.DateTimePicker1disch)
        Me.Controls.Add(Me.lbl21DateTimePicker1disch)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.lbl21txtname)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.lbl21txtage)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.lbl21txtaddress)
        Me.Controls.Add(Me.txtregno)
        Me.Controls.Add(Me.lbl21txtregno)
        Me.Controls.Add(Me.txtdoctorconsult)
        Me.Controls.Add(Me.lbl21txtdoctorconsult)
        Me.Controls.Add(Me.txtparentname)
        Me.Controls.Add(Me.lbl21txtparentname)
        Me.Controls.Add(Me.txtcategory)
        Me.Controls.Add(Me.lbl21txtcategory)
        Me.Controls.Add(Me.txtgender)
        Me.Controls.Add(Me.lbl21txtgender)
        Me.Controls.Add(Me.txtroomname)
        Me.Controls.Add(Me.lbl21txtroomname)
        Me.Controls.Add(Me.txtbed)
        Me.Controls.Add(Me.lbl21txtbed)
        Me.Controls.Add(Me.txtipdno)
        Me.Controls.Add(Me.lbl21txtipdno)
        Me.Controls.Add(Me.cmbregno)
        Me.Controls.Add(Me.lbl21cmbregno)
        Me.Controls.Add(Me.RichTextBox1hospitalcourse)
        Me.Controls.Add(Me.RichTextBox1anesthesia)
        Me.Controls.Add(Me.RichTextBox1surgery)
        Me.Controls.Add(Me.RichTextBox1remarks)
        Me.Controls.Add(Me.txtdischargetime)
        Me.Controls.Add(Me.lbl21txtdischargetime)
        Me.Controls.Add(Me.RichTextBoxce)
        Me.Controls.Add(Me.RichTextBoxhistory)
        Me.Controls.Add(Me.RichTextBoxdisgnosis)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.lbl21TextBox2)
        Me.Controls.Add(Me.DataGridView1diagnocis)
        Me.Controls.Add(Me.DateTimePicker2operation)
        Me.Controls.Add(Me.lbl21DateTimePicker2operation)
        Me.Controls.Add(Me.RichTextBox3furtheradvice)
        Me.Controls.Add(Me.RichTextBox2conditiondisc)
        Me.Controls.Add(Me.RichTextBox1treatmentgiven)
        Me.Controls.Add(Me.RichTextBox1casetype)
        Me.Name = "dischargesummary"
        Me.Text = "Discharge Summary"
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.DataGridView1diagnocis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21TextBox1 As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker2operation As System.Windows.Forms.Label
    Friend WithEvents lbl21TextBox2 As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdischargetime As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtipdno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtbed As System.Windows.Forms.Label
    Friend WithEvents lbl21txtroomname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtgender As System.Windows.Forms.Label
    Friend WithEvents lbl21txtcategory As System.Windows.Forms.Label
    Friend WithEvents lbl21txtparentname As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdoctorconsult As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtaddress As System.Windows.Forms.Label
    Friend WithEvents lbl21txtage As System.Windows.Forms.Label
    Friend WithEvents lbl21txtname As System.Windows.Forms.Label
    Friend WithEvents lbl21DateTimePicker1disch As System.Windows.Forms.Label
    Friend WithEvents lbl21txtadmitdate As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbtime As System.Windows.Forms.Label
    Friend WithEvents lbl21txtadmittime As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbconsultant As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbentryno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtpatientmob As System.Windows.Forms.Label
    Friend WithEvents lbl21txtregmaxbillno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtweight As System.Windows.Forms.Label
    Friend WithEvents lbl21txtmanualregno As System.Windows.Forms.Label
    Friend WithEvents lbl21txtdischargestatus As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbmedicine As System.Windows.Forms.Label
    Friend WithEvents lbl21RichTextBox1remarks As System.Windows.Forms.Label
    Friend WithEvents lbl21txtentryno As System.Windows.Forms.Label

    Friend WithEvents cmbmedicine As System.Windows.Forms.ComboBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
End Class
