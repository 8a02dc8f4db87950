Partial Class employename
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbovertimeyn = New System.Windows.Forms.ComboBox()
        Me.txtleaveallowno = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtbesicsalary = New System.Windows.Forms.TextBox()
        Me.cmbfullh = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.cmbofday = New System.Windows.Forms.ComboBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.cmbsex = New System.Windows.Forms.ComboBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.cmbshifttype = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtswipecard = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtuserid = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.cmbbranchname = New System.Windows.Forms.ComboBox()
        Me.cmbdesignationid = New System.Windows.Forms.ComboBox()
        Me.cmbdepartmentid = New System.Windows.Forms.ComboBox()
        Me.cmbcompanyid = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtyear = New System.Windows.Forms.TextBox()
        Me.DataGridView2edu = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtuniversity = New System.Windows.Forms.TextBox()
        Me.txtdgree = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtdivision = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtexperiencehis = New System.Windows.Forms.TextBox()
        Me.experiencehis = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.cmbregid = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DateTimePicker1appliedon = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DateTimePicker5j = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker6exp = New System.Windows.Forms.DateTimePicker()
        Me.txtplaceofissue = New System.Windows.Forms.TextBox()
        Me.txtpassport = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.cmbsecondrypost = New System.Windows.Forms.ComboBox()
        Me.cmbprimarypost = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtemail = New System.Windows.Forms.TextBox()
        Me.txtmob2 = New System.Windows.Forms.TextBox()
        Me.txtpcode = New System.Windows.Forms.TextBox()
        Me.txtmob1 = New System.Windows.Forms.TextBox()
        Me.txtcity = New System.Windows.Forms.TextBox()
        Me.txtaddress1 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.DateTimePicker7dateofbirth = New System.Windows.Forms.DateTimePicker()
        Me.txtplaceofbirth = New System.Windows.Forms.TextBox()
        Me.txtfathername = New System.Windows.Forms.TextBox()
        Me.txtfullname = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1deducation = New System.Windows.Forms.DataGridView()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.DataGridView2salaryhead = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtacname = New System.Windows.Forms.ComboBox()
        Me.txtother = New System.Windows.Forms.TextBox()
        Me.txtacno = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.DataGridView1acdetail = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.txtremarkstiming = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DataGridView2edu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1deducation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridView2salaryhead, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1acdetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.Black
        Me.btnDelete.Location = New System.Drawing.Point(328, 633)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(72, 23)
        Me.btnDelete.TabIndex = 157
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Location = New System.Drawing.Point(423, 633)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 23)
        Me.btnCancel.TabIndex = 158
        Me.btnCancel.Text = "&Back"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnEdit
        '
        Me.btnEdit.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.ForeColor = System.Drawing.Color.Black
        Me.btnEdit.Location = New System.Drawing.Point(233, 633)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(72, 23)
        Me.btnEdit.TabIndex = 156
        Me.btnEdit.Text = "&Update"
        Me.btnEdit.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.Black
        Me.btnSave.Location = New System.Drawing.Point(130, 633)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(80, 23)
        Me.btnSave.TabIndex = 155
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.txtremarkstiming)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.cmbovertimeyn)
        Me.Panel1.Controls.Add(Me.txtleaveallowno)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtbesicsalary)
        Me.Panel1.Controls.Add(Me.cmbfullh)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.cmbofday)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.cmbsex)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.txtexperiencehis)
        Me.Panel1.Controls.Add(Me.experiencehis)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.cmbregid)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.DateTimePicker1appliedon)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.DateTimePicker5j)
        Me.Panel1.Controls.Add(Me.DateTimePicker6exp)
        Me.Panel1.Controls.Add(Me.txtplaceofissue)
        Me.Panel1.Controls.Add(Me.txtpassport)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.cmbsecondrypost)
        Me.Panel1.Controls.Add(Me.cmbprimarypost)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.txtemail)
        Me.Panel1.Controls.Add(Me.txtmob2)
        Me.Panel1.Controls.Add(Me.txtpcode)
        Me.Panel1.Controls.Add(Me.txtmob1)
        Me.Panel1.Controls.Add(Me.txtcity)
        Me.Panel1.Controls.Add(Me.txtaddress1)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.DateTimePicker7dateofbirth)
        Me.Panel1.Controls.Add(Me.txtplaceofbirth)
        Me.Panel1.Controls.Add(Me.txtfathername)
        Me.Panel1.Controls.Add(Me.txtfullname)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Location = New System.Drawing.Point(11, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(737, 615)
        Me.Panel1.TabIndex = 153
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(606, 256)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(123, 16)
        Me.Label3.TabIndex = 226
        Me.Label3.Text = " Leave Allow No"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbovertimeyn
        '
        Me.cmbovertimeyn.AutoCompleteCustomSource.AddRange(New String() {"Y", "N"})
        Me.cmbovertimeyn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbovertimeyn.Items.AddRange(New Object() {"Y", "N"})
        Me.cmbovertimeyn.Location = New System.Drawing.Point(612, 227)
        Me.cmbovertimeyn.Name = "cmbovertimeyn"
        Me.cmbovertimeyn.Size = New System.Drawing.Size(117, 21)
        Me.cmbovertimeyn.TabIndex = 22
        Me.cmbovertimeyn.Text = "N"
        '
        'txtleaveallowno
        '
        Me.txtleaveallowno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtleaveallowno.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtleaveallowno.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtleaveallowno.Location = New System.Drawing.Point(606, 275)
        Me.txtleaveallowno.Name = "txtleaveallowno"
        Me.txtleaveallowno.Size = New System.Drawing.Size(124, 26)
        Me.txtleaveallowno.TabIndex = 225
        Me.txtleaveallowno.Text = "0"
        Me.txtleaveallowno.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(520, 229)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(112, 16)
        Me.Label51.TabIndex = 223
        Me.Label51.Text = "OVER TIME."
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(470, 257)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 16)
        Me.Label1.TabIndex = 224
        Me.Label1.Text = "Basic Salary"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtbesicsalary
        '
        Me.txtbesicsalary.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtbesicsalary.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtbesicsalary.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbesicsalary.Location = New System.Drawing.Point(468, 275)
        Me.txtbesicsalary.Name = "txtbesicsalary"
        Me.txtbesicsalary.Size = New System.Drawing.Size(101, 26)
        Me.txtbesicsalary.TabIndex = 30
        Me.txtbesicsalary.Text = "0.00"
        Me.txtbesicsalary.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbfullh
        '
        Me.cmbfullh.AutoCompleteCustomSource.AddRange(New String() {"FULL", "HALF"})
        Me.cmbfullh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbfullh.Items.AddRange(New Object() {"FULL", "HALF", "NIGHT", "DAY"})
        Me.cmbfullh.Location = New System.Drawing.Point(416, 229)
        Me.cmbfullh.Name = "cmbfullh"
        Me.cmbfullh.Size = New System.Drawing.Size(102, 21)
        Me.cmbfullh.TabIndex = 21
        Me.cmbfullh.Text = "FULL"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(361, 232)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(63, 16)
        Me.Label50.TabIndex = 221
        Me.Label50.Text = "Full/H"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbofday
        '
        Me.cmbofday.AutoCompleteCustomSource.AddRange(New String() {"SUN", "MON", "TUE", "WES", "THU", "FRI", "SAT"})
        Me.cmbofday.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbofday.Items.AddRange(New Object() {"SUN", "MON", "TUE", "WES", "THU", "FRI", "SAT"})
        Me.cmbofday.Location = New System.Drawing.Point(290, 229)
        Me.cmbofday.Name = "cmbofday"
        Me.cmbofday.Size = New System.Drawing.Size(65, 21)
        Me.cmbofday.TabIndex = 11
        Me.cmbofday.Text = "SUN"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(235, 232)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(63, 16)
        Me.Label49.TabIndex = 219
        Me.Label49.Text = "Of Day"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbsex
        '
        Me.cmbsex.AutoCompleteCustomSource.AddRange(New String() {"MALE", "FEMALE"})
        Me.cmbsex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsex.Items.AddRange(New Object() {"MALE", "FEMALE"})
        Me.cmbsex.Location = New System.Drawing.Point(152, 229)
        Me.cmbsex.Name = "cmbsex"
        Me.cmbsex.Size = New System.Drawing.Size(72, 21)
        Me.cmbsex.TabIndex = 10
        Me.cmbsex.Text = "MALE"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.GroupBox5.Controls.Add(Me.cmbshifttype)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.txtswipecard)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.txtuserid)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.cmbbranchname)
        Me.GroupBox5.Controls.Add(Me.cmbdesignationid)
        Me.GroupBox5.Controls.Add(Me.cmbdepartmentid)
        Me.GroupBox5.Controls.Add(Me.cmbcompanyid)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Location = New System.Drawing.Point(1, 296)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(458, 119)
        Me.GroupBox5.TabIndex = 205
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Department Details"
        '
        'cmbshifttype
        '
        Me.cmbshifttype.FormattingEnabled = True
        Me.cmbshifttype.Location = New System.Drawing.Point(358, 60)
        Me.cmbshifttype.Name = "cmbshifttype"
        Me.cmbshifttype.Size = New System.Drawing.Size(75, 21)
        Me.cmbshifttype.TabIndex = 219
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(269, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 16)
        Me.Label2.TabIndex = 218
        Me.Label2.Text = "Shift Type"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtswipecard
        '
        Me.txtswipecard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtswipecard.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtswipecard.Location = New System.Drawing.Point(358, 35)
        Me.txtswipecard.MaxLength = 30
        Me.txtswipecard.Name = "txtswipecard"
        Me.txtswipecard.Size = New System.Drawing.Size(76, 20)
        Me.txtswipecard.TabIndex = 7
        Me.txtswipecard.Text = "0000"
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(269, 36)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(157, 16)
        Me.Label47.TabIndex = 216
        Me.Label47.Text = "Swipe card no"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtuserid
        '
        Me.txtuserid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtuserid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtuserid.Location = New System.Drawing.Point(357, 13)
        Me.txtuserid.MaxLength = 30
        Me.txtuserid.Name = "txtuserid"
        Me.txtuserid.Size = New System.Drawing.Size(76, 20)
        Me.txtuserid.TabIndex = 6
        Me.txtuserid.Text = "0000"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(269, 13)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(72, 16)
        Me.Label46.TabIndex = 207
        Me.Label46.Text = "user id:"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbbranchname
        '
        Me.cmbbranchname.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbbranchname.Location = New System.Drawing.Point(141, 95)
        Me.cmbbranchname.Name = "cmbbranchname"
        Me.cmbbranchname.Size = New System.Drawing.Size(121, 21)
        Me.cmbbranchname.TabIndex = 4
        Me.cmbbranchname.Text = "0"
        '
        'cmbdesignationid
        '
        Me.cmbdesignationid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdesignationid.Location = New System.Drawing.Point(141, 68)
        Me.cmbdesignationid.Name = "cmbdesignationid"
        Me.cmbdesignationid.Size = New System.Drawing.Size(121, 21)
        Me.cmbdesignationid.TabIndex = 3
        Me.cmbdesignationid.Text = "0"
        '
        'cmbdepartmentid
        '
        Me.cmbdepartmentid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdepartmentid.Location = New System.Drawing.Point(141, 41)
        Me.cmbdepartmentid.Name = "cmbdepartmentid"
        Me.cmbdepartmentid.Size = New System.Drawing.Size(121, 21)
        Me.cmbdepartmentid.TabIndex = 2
        Me.cmbdepartmentid.Text = "0"
        '
        'cmbcompanyid
        '
        Me.cmbcompanyid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbcompanyid.Location = New System.Drawing.Point(141, 13)
        Me.cmbcompanyid.Name = "cmbcompanyid"
        Me.cmbcompanyid.Size = New System.Drawing.Size(121, 21)
        Me.cmbcompanyid.TabIndex = 1
        Me.cmbcompanyid.Text = "0"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(10, 98)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(141, 16)
        Me.Label25.TabIndex = 209
        Me.Label25.Text = "Branch Name"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(8, 73)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(141, 16)
        Me.Label24.TabIndex = 208
        Me.Label24.Text = "Designation id"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(8, 46)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(141, 16)
        Me.Label23.TabIndex = 207
        Me.Label23.Text = "Department Id"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(8, 19)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(141, 16)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Company Id"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(34, 230)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(141, 16)
        Me.Label48.TabIndex = 217
        Me.Label48.Text = "Gender"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtyear)
        Me.GroupBox4.Controls.Add(Me.DataGridView2edu)
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.txtuniversity)
        Me.GroupBox4.Controls.Add(Me.txtdgree)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.txtdivision)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 451)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(518, 159)
        Me.GroupBox4.TabIndex = 204
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "-"
        '
        'txtyear
        '
        Me.txtyear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtyear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyear.Location = New System.Drawing.Point(370, 38)
        Me.txtyear.Name = "txtyear"
        Me.txtyear.Size = New System.Drawing.Size(86, 20)
        Me.txtyear.TabIndex = 202
        Me.txtyear.Text = "0000"
        '
        'DataGridView2edu
        '
        Me.DataGridView2edu.AllowUserToAddRows = False
        Me.DataGridView2edu.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2edu.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn2, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.Column7})
        Me.DataGridView2edu.Location = New System.Drawing.Point(14, 62)
        Me.DataGridView2edu.Name = "DataGridView2edu"
        Me.DataGridView2edu.ReadOnly = True
        Me.DataGridView2edu.RowHeadersVisible = False
        Me.DataGridView2edu.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.DataGridView2edu.Size = New System.Drawing.Size(442, 85)
        Me.DataGridView2edu.TabIndex = 32
        '
        'DataGridViewButtonColumn2
        '
        Me.DataGridViewButtonColumn2.HeaderText = ""
        Me.DataGridViewButtonColumn2.Name = "DataGridViewButtonColumn2"
        Me.DataGridViewButtonColumn2.ReadOnly = True
        Me.DataGridViewButtonColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewButtonColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewButtonColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "univesity"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "degree"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "devision"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "year"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'Column7
        '
        Me.Column7.HeaderText = "empolyid"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Button3
        '
        Me.Button3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(454, 18)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(64, 42)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Add TO"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(15, 8)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(196, 13)
        Me.Label45.TabIndex = 201
        Me.Label45.Text = "EDUCATION -----------------------------------------"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(11, 22)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(156, 16)
        Me.Label21.TabIndex = 178
        Me.Label21.Text = "University / Institute"
        '
        'txtuniversity
        '
        Me.txtuniversity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtuniversity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtuniversity.Location = New System.Drawing.Point(14, 38)
        Me.txtuniversity.Name = "txtuniversity"
        Me.txtuniversity.Size = New System.Drawing.Size(153, 20)
        Me.txtuniversity.TabIndex = 0
        '
        'txtdgree
        '
        Me.txtdgree.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdgree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdgree.Location = New System.Drawing.Point(169, 38)
        Me.txtdgree.Name = "txtdgree"
        Me.txtdgree.Size = New System.Drawing.Size(99, 20)
        Me.txtdgree.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(166, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 16)
        Me.Label14.TabIndex = 181
        Me.Label14.Text = "Degree/ Course"
        '
        'txtdivision
        '
        Me.txtdivision.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdivision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdivision.Location = New System.Drawing.Point(271, 38)
        Me.txtdivision.Name = "txtdivision"
        Me.txtdivision.Size = New System.Drawing.Size(97, 20)
        Me.txtdivision.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(271, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(97, 16)
        Me.Label11.TabIndex = 183
        Me.Label11.Text = "Division"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(367, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 16)
        Me.Label9.TabIndex = 184
        Me.Label9.Text = "Month/Year"
        '
        'txtexperiencehis
        '
        Me.txtexperiencehis.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtexperiencehis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtexperiencehis.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtexperiencehis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtexperiencehis.Location = New System.Drawing.Point(152, 254)
        Me.txtexperiencehis.MaxLength = 100
        Me.txtexperiencehis.Multiline = True
        Me.txtexperiencehis.Name = "txtexperiencehis"
        Me.txtexperiencehis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtexperiencehis.Size = New System.Drawing.Size(307, 36)
        Me.txtexperiencehis.TabIndex = 23
        Me.txtexperiencehis.Text = "NO ANY"
        '
        'experiencehis
        '
        Me.experiencehis.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.experiencehis.ForeColor = System.Drawing.Color.Black
        Me.experiencehis.Location = New System.Drawing.Point(36, 256)
        Me.experiencehis.Name = "experiencehis"
        Me.experiencehis.Size = New System.Drawing.Size(141, 16)
        Me.experiencehis.TabIndex = 203
        Me.experiencehis.Text = "experience/his"
        Me.experiencehis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(402, 109)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(72, 16)
        Me.Label31.TabIndex = 197
        Me.Label31.Text = "Mobile:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbregid
        '
        Me.cmbregid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbregid.Location = New System.Drawing.Point(152, 9)
        Me.cmbregid.Name = "cmbregid"
        Me.cmbregid.Size = New System.Drawing.Size(81, 21)
        Me.cmbregid.TabIndex = 1
        Me.cmbregid.Text = "0"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(34, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 16)
        Me.Label7.TabIndex = 196
        Me.Label7.Text = "Employe Id:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTimePicker1appliedon
        '
        Me.DateTimePicker1appliedon.CustomFormat = "dd-MMM-yyyy"
        Me.DateTimePicker1appliedon.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1appliedon.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1appliedon.Location = New System.Drawing.Point(152, 36)
        Me.DateTimePicker1appliedon.Name = "DateTimePicker1appliedon"
        Me.DateTimePicker1appliedon.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1appliedon.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(35, 39)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 16)
        Me.Label8.TabIndex = 194
        Me.Label8.Text = "Applied On:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTimePicker5j
        '
        Me.DateTimePicker5j.CustomFormat = "dd-MMM-yyyy"
        Me.DateTimePicker5j.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker5j.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker5j.Location = New System.Drawing.Point(497, 177)
        Me.DateTimePicker5j.Name = "DateTimePicker5j"
        Me.DateTimePicker5j.Size = New System.Drawing.Size(232, 20)
        Me.DateTimePicker5j.TabIndex = 19
        '
        'DateTimePicker6exp
        '
        Me.DateTimePicker6exp.CustomFormat = "dd-MMM-yyyy"
        Me.DateTimePicker6exp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker6exp.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker6exp.Location = New System.Drawing.Point(497, 201)
        Me.DateTimePicker6exp.Name = "DateTimePicker6exp"
        Me.DateTimePicker6exp.Size = New System.Drawing.Size(232, 20)
        Me.DateTimePicker6exp.TabIndex = 20
        '
        'txtplaceofissue
        '
        Me.txtplaceofissue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtplaceofissue.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtplaceofissue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtplaceofissue.ForeColor = System.Drawing.Color.Black
        Me.txtplaceofissue.Location = New System.Drawing.Point(152, 206)
        Me.txtplaceofissue.Name = "txtplaceofissue"
        Me.txtplaceofissue.Size = New System.Drawing.Size(200, 20)
        Me.txtplaceofissue.TabIndex = 9
        Me.txtplaceofissue.Text = "NO ANY"
        '
        'txtpassport
        '
        Me.txtpassport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpassport.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtpassport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpassport.ForeColor = System.Drawing.Color.Black
        Me.txtpassport.Location = New System.Drawing.Point(152, 182)
        Me.txtpassport.Name = "txtpassport"
        Me.txtpassport.Size = New System.Drawing.Size(200, 20)
        Me.txtpassport.TabIndex = 8
        Me.txtpassport.Text = "NO ANY"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(402, 203)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(119, 16)
        Me.Label27.TabIndex = 153
        Me.Label27.Text = "Date of Expire:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(403, 179)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(115, 16)
        Me.Label28.TabIndex = 152
        Me.Label28.Text = "Date of joining"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(34, 208)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(100, 16)
        Me.Label29.TabIndex = 151
        Me.Label29.Text = "Place of Issue:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(34, 185)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(117, 16)
        Me.Label30.TabIndex = 150
        Me.Label30.Text = "Passport Number:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbsecondrypost
        '
        Me.cmbsecondrypost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbsecondrypost.Location = New System.Drawing.Point(152, 86)
        Me.cmbsecondrypost.Name = "cmbsecondrypost"
        Me.cmbsecondrypost.Size = New System.Drawing.Size(200, 21)
        Me.cmbsecondrypost.TabIndex = 4
        Me.cmbsecondrypost.Text = "Secondary Post"
        '
        'cmbprimarypost
        '
        Me.cmbprimarypost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbprimarypost.Items.AddRange(New Object() {"STAFF", "DRIVER", "DOCTOR", "NURSE", "CLERCK", "OPERATOR", "ACCOUNTANT", "PIUN", "OTHER"})
        Me.cmbprimarypost.Location = New System.Drawing.Point(152, 62)
        Me.cmbprimarypost.Name = "cmbprimarypost"
        Me.cmbprimarypost.Size = New System.Drawing.Size(200, 21)
        Me.cmbprimarypost.TabIndex = 3
        Me.cmbprimarypost.Text = "Primary Post"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(34, 88)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(100, 16)
        Me.Label32.TabIndex = 111
        Me.Label32.Text = "Secondary Post:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtemail
        '
        Me.txtemail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtemail.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtemail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtemail.Location = New System.Drawing.Point(497, 153)
        Me.txtemail.MaxLength = 50
        Me.txtemail.Name = "txtemail"
        Me.txtemail.Size = New System.Drawing.Size(232, 20)
        Me.txtemail.TabIndex = 18
        Me.txtemail.Text = "NO ANY"
        '
        'txtmob2
        '
        Me.txtmob2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmob2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtmob2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmob2.Location = New System.Drawing.Point(497, 129)
        Me.txtmob2.MaxLength = 11
        Me.txtmob2.Name = "txtmob2"
        Me.txtmob2.Size = New System.Drawing.Size(232, 20)
        Me.txtmob2.TabIndex = 17
        Me.txtmob2.Text = "NO ANY"
        '
        'txtpcode
        '
        Me.txtpcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpcode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtpcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpcode.Location = New System.Drawing.Point(657, 81)
        Me.txtpcode.MaxLength = 6
        Me.txtpcode.Name = "txtpcode"
        Me.txtpcode.Size = New System.Drawing.Size(72, 20)
        Me.txtpcode.TabIndex = 15
        Me.txtpcode.Text = "NO ANY"
        '
        'txtmob1
        '
        Me.txtmob1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmob1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtmob1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmob1.Location = New System.Drawing.Point(497, 105)
        Me.txtmob1.MaxLength = 15
        Me.txtmob1.Name = "txtmob1"
        Me.txtmob1.Size = New System.Drawing.Size(232, 20)
        Me.txtmob1.TabIndex = 16
        Me.txtmob1.Text = "NO ANY"
        '
        'txtcity
        '
        Me.txtcity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcity.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcity.Location = New System.Drawing.Point(497, 81)
        Me.txtcity.MaxLength = 30
        Me.txtcity.Name = "txtcity"
        Me.txtcity.Size = New System.Drawing.Size(112, 20)
        Me.txtcity.TabIndex = 14
        Me.txtcity.Text = "NO ANY"
        '
        'txtaddress1
        '
        Me.txtaddress1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtaddress1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtaddress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaddress1.Location = New System.Drawing.Point(497, 33)
        Me.txtaddress1.MaxLength = 100
        Me.txtaddress1.Multiline = True
        Me.txtaddress1.Name = "txtaddress1"
        Me.txtaddress1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtaddress1.Size = New System.Drawing.Size(232, 40)
        Me.txtaddress1.TabIndex = 13
        Me.txtaddress1.Text = "NO ANY"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(404, 155)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(72, 16)
        Me.Label33.TabIndex = 110
        Me.Label33.Text = "E-Mail:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(403, 131)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(72, 16)
        Me.Label34.TabIndex = 109
        Me.Label34.Text = "Mobile:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(609, 83)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(48, 16)
        Me.Label35.TabIndex = 108
        Me.Label35.Text = "P/Code:"
        '
        'DateTimePicker7dateofbirth
        '
        Me.DateTimePicker7dateofbirth.CalendarFont = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker7dateofbirth.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DateTimePicker7dateofbirth.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DateTimePicker7dateofbirth.Checked = False
        Me.DateTimePicker7dateofbirth.CustomFormat = "dd-MMM-yyyy"
        Me.DateTimePicker7dateofbirth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker7dateofbirth.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker7dateofbirth.Location = New System.Drawing.Point(497, 9)
        Me.DateTimePicker7dateofbirth.MaxDate = New Date(2020, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker7dateofbirth.MinDate = New Date(1940, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker7dateofbirth.Name = "DateTimePicker7dateofbirth"
        Me.DateTimePicker7dateofbirth.Size = New System.Drawing.Size(214, 20)
        Me.DateTimePicker7dateofbirth.TabIndex = 12
        Me.DateTimePicker7dateofbirth.Value = New Date(2020, 12, 31, 0, 0, 0, 0)
        '
        'txtplaceofbirth
        '
        Me.txtplaceofbirth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtplaceofbirth.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtplaceofbirth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtplaceofbirth.Location = New System.Drawing.Point(152, 158)
        Me.txtplaceofbirth.MaxLength = 30
        Me.txtplaceofbirth.Name = "txtplaceofbirth"
        Me.txtplaceofbirth.Size = New System.Drawing.Size(200, 20)
        Me.txtplaceofbirth.TabIndex = 7
        Me.txtplaceofbirth.Text = "NO ANY"
        '
        'txtfathername
        '
        Me.txtfathername.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfathername.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtfathername.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfathername.Location = New System.Drawing.Point(152, 134)
        Me.txtfathername.MaxLength = 30
        Me.txtfathername.Name = "txtfathername"
        Me.txtfathername.Size = New System.Drawing.Size(200, 20)
        Me.txtfathername.TabIndex = 6
        Me.txtfathername.Text = "NO ANY"
        '
        'txtfullname
        '
        Me.txtfullname.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtfullname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfullname.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtfullname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfullname.Location = New System.Drawing.Point(152, 110)
        Me.txtfullname.MaxLength = 30
        Me.txtfullname.Name = "txtfullname"
        Me.txtfullname.Size = New System.Drawing.Size(200, 21)
        Me.txtfullname.TabIndex = 5
        Me.txtfullname.Text = "NO ANY"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(34, 160)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(100, 16)
        Me.Label37.TabIndex = 101
        Me.Label37.Text = "Place of Birth:"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(407, 11)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(105, 16)
        Me.Label38.TabIndex = 98
        Me.Label38.Text = "Date of Birth:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(34, 136)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(100, 16)
        Me.Label39.TabIndex = 97
        Me.Label39.Text = "Father Name:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(34, 112)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(100, 16)
        Me.Label40.TabIndex = 95
        Me.Label40.Text = "Full Name:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(34, 64)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(100, 16)
        Me.Label41.TabIndex = 90
        Me.Label41.Text = "Primary Post:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(404, 83)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(72, 16)
        Me.Label42.TabIndex = 94
        Me.Label42.Text = "City:"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(405, 45)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(72, 16)
        Me.Label43.TabIndex = 92
        Me.Label43.Text = "Address:"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(310, 125)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(101, 30)
        Me.Button2.TabIndex = 200
        Me.Button2.Text = "Photo Upload"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(310, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(101, 101)
        Me.PictureBox1.TabIndex = 198
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.DataGridView1deducation)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(749, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(417, 178)
        Me.GroupBox1.TabIndex = 159
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Deducation Entry"
        '
        'DataGridView1deducation
        '
        Me.DataGridView1deducation.AllowUserToAddRows = False
        Me.DataGridView1deducation.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1deducation.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.Column3, Me.Column4})
        Me.DataGridView1deducation.Location = New System.Drawing.Point(5, 16)
        Me.DataGridView1deducation.Name = "DataGridView1deducation"
        Me.DataGridView1deducation.RowHeadersVisible = False
        Me.DataGridView1deducation.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.DataGridView1deducation.Size = New System.Drawing.Size(260, 157)
        Me.DataGridView1deducation.TabIndex = 160
        '
        'Column2
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column2.HeaderText = "Name"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 150
        '
        'Column3
        '
        Me.Column3.HeaderText = "Percentage"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column4.HeaderText = "ID NO"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Silver
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.DataGridView2salaryhead)
        Me.GroupBox3.Location = New System.Drawing.Point(749, 194)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(417, 202)
        Me.GroupBox3.TabIndex = 160
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Salary Details (Add Head )"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(8, 269)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(100, 13)
        Me.Label36.TabIndex = 29
        Me.Label36.Text = "Ex. Basic , Hra , Da"
        '
        'DataGridView2salaryhead
        '
        Me.DataGridView2salaryhead.AllowUserToAddRows = False
        Me.DataGridView2salaryhead.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2salaryhead.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.Column8, Me.DataGridViewTextBoxColumn4})
        Me.DataGridView2salaryhead.Location = New System.Drawing.Point(5, 20)
        Me.DataGridView2salaryhead.Name = "DataGridView2salaryhead"
        Me.DataGridView2salaryhead.RowHeadersVisible = False
        Me.DataGridView2salaryhead.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.DataGridView2salaryhead.Size = New System.Drawing.Size(260, 176)
        Me.DataGridView2salaryhead.TabIndex = 28
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn2.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'Column8
        '
        Me.Column8.HeaderText = "persent Amt"
        Me.Column8.Name = "Column8"
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn4.HeaderText = "ID NO"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Silver
        Me.GroupBox2.Controls.Add(Me.txtacname)
        Me.GroupBox2.Controls.Add(Me.txtother)
        Me.GroupBox2.Controls.Add(Me.txtacno)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.DataGridView1acdetail)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(749, 402)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(417, 225)
        Me.GroupBox2.TabIndex = 161
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "AC DETAILS"
        '
        'txtacname
        '
        Me.txtacname.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtacname.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtacname.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtacname.Items.AddRange(New Object() {"UAN NO", "ESIC", "BANK", "IFSC CODE", "ACCOUNT NO", "AADHAR", "PAN"})
        Me.txtacname.Location = New System.Drawing.Point(5, 16)
        Me.txtacname.Name = "txtacname"
        Me.txtacname.Size = New System.Drawing.Size(150, 21)
        Me.txtacname.TabIndex = 30
        '
        'txtother
        '
        Me.txtother.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtother.Location = New System.Drawing.Point(258, 16)
        Me.txtother.Name = "txtother"
        Me.txtother.Size = New System.Drawing.Size(93, 21)
        Me.txtother.TabIndex = 4
        Me.txtother.Text = "0"
        '
        'txtacno
        '
        Me.txtacno.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtacno.Location = New System.Drawing.Point(157, 16)
        Me.txtacno.Name = "txtacno"
        Me.txtacno.Size = New System.Drawing.Size(101, 21)
        Me.txtacno.TabIndex = 3
        Me.txtacno.Text = "0"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(8, 208)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(131, 15)
        Me.Label44.TabIndex = 29
        Me.Label44.Text = "Ex. PF NO,ESIC NO"
        '
        'DataGridView1acdetail
        '
        Me.DataGridView1acdetail.AllowUserToAddRows = False
        Me.DataGridView1acdetail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1acdetail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn1, Me.DataGridViewTextBoxColumn3, Me.Column5, Me.Column6, Me.DataGridViewTextBoxColumn5})
        Me.DataGridView1acdetail.Location = New System.Drawing.Point(5, 38)
        Me.DataGridView1acdetail.Name = "DataGridView1acdetail"
        Me.DataGridView1acdetail.ReadOnly = True
        Me.DataGridView1acdetail.RowHeadersVisible = False
        Me.DataGridView1acdetail.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.DataGridView1acdetail.Size = New System.Drawing.Size(346, 169)
        Me.DataGridView1acdetail.TabIndex = 28
        '
        'DataGridViewButtonColumn1
        '
        Me.DataGridViewButtonColumn1.HeaderText = ""
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        Me.DataGridViewButtonColumn1.ReadOnly = True
        Me.DataGridViewButtonColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewButtonColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewButtonColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "AC Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'Column5
        '
        Me.Column5.HeaderText = "AC NO"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.HeaderText = "OTHER"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn5.HeaderText = "ID NO"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(354, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(63, 37)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Add"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(32, 628)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(92, 33)
        Me.Button4.TabIndex = 162
        Me.Button4.Text = "Print"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'txtremarkstiming
        '
        Me.txtremarkstiming.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtremarkstiming.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtremarkstiming.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtremarkstiming.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtremarkstiming.Location = New System.Drawing.Point(466, 325)
        Me.txtremarkstiming.MaxLength = 100
        Me.txtremarkstiming.Multiline = True
        Me.txtremarkstiming.Name = "txtremarkstiming"
        Me.txtremarkstiming.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtremarkstiming.Size = New System.Drawing.Size(266, 90)
        Me.txtremarkstiming.TabIndex = 227
        Me.txtremarkstiming.Text = "NO ANY"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(465, 306)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(141, 16)
        Me.Label4.TabIndex = 228
        Me.Label4.Text = "Remarks / Timing :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'employename
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.ClientSize = New System.Drawing.Size(1366, 745)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "employename"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "empolyname"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.DataGridView2edu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DataGridView1deducation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DataGridView2salaryhead, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataGridView1acdetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
