<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class evlazoeyehomepage
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(evlazoeyehomepage))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MasterEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DoctorNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagnosisNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClinicNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CabineNoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OPDRegistrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OperationDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblusernameeye = New System.Windows.Forms.Label()
        Me.Labelcompany = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblcityname = New System.Windows.Forms.Label()
        Me.lblstatename = New System.Windows.Forms.Label()
        Me.lblsoftwarecodeopen = New System.Windows.Forms.Label()
        Me.homepicadd1 = New System.Windows.Forms.Label()
        Me.DateTimePicker3to = New System.Windows.Forms.DateTimePicker()
        Me.DATETIMEPIKER1today = New System.Windows.Forms.DateTimePicker()
        Me.lbltime = New System.Windows.Forms.TextBox()
        Me.Label26dataname = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblpcnamewithdate = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label12mac = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblmobileno1 = New System.Windows.Forms.Label()
        Me.lblregno = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.lblmobil = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.lblwebsite = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblemailid = New System.Windows.Forms.Label()
        Me.Label6path = New System.Windows.Forms.Label()
        Me.Labeldays = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4ip = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Labelmob1 = New System.Windows.Forms.Label()
        Me.Labeladd2 = New System.Windows.Forms.Label()
        Me.Labeladd1 = New System.Windows.Forms.Label()
        Me.lblpcname = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.AccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VoucherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncomeAndExpensesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MasterEntryToolStripMenuItem, Me.OPDRegistrationToolStripMenuItem, Me.OperationDateToolStripMenuItem, Me.AccountToolStripMenuItem, Me.ReportToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1370, 28)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MasterEntryToolStripMenuItem
        '
        Me.MasterEntryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DoctorNameToolStripMenuItem, Me.DiagnosisNameToolStripMenuItem, Me.ClinicNameToolStripMenuItem, Me.CabineNoToolStripMenuItem})
        Me.MasterEntryToolStripMenuItem.Name = "MasterEntryToolStripMenuItem"
        Me.MasterEntryToolStripMenuItem.Size = New System.Drawing.Size(103, 24)
        Me.MasterEntryToolStripMenuItem.Text = "Master Entry"
        '
        'DoctorNameToolStripMenuItem
        '
        Me.DoctorNameToolStripMenuItem.Name = "DoctorNameToolStripMenuItem"
        Me.DoctorNameToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.DoctorNameToolStripMenuItem.Text = "Doctor Name"
        '
        'DiagnosisNameToolStripMenuItem
        '
        Me.DiagnosisNameToolStripMenuItem.Name = "DiagnosisNameToolStripMenuItem"
        Me.DiagnosisNameToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.DiagnosisNameToolStripMenuItem.Text = "Diagnosis Name"
        '
        'ClinicNameToolStripMenuItem
        '
        Me.ClinicNameToolStripMenuItem.Name = "ClinicNameToolStripMenuItem"
        Me.ClinicNameToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.ClinicNameToolStripMenuItem.Text = "Clinic Name"
        '
        'CabineNoToolStripMenuItem
        '
        Me.CabineNoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.UpdateToolStripMenuItem})
        Me.CabineNoToolStripMenuItem.Name = "CabineNoToolStripMenuItem"
        Me.CabineNoToolStripMenuItem.Size = New System.Drawing.Size(187, 24)
        Me.CabineNoToolStripMenuItem.Text = "Cabine No"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(127, 24)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(127, 24)
        Me.UpdateToolStripMenuItem.Text = "Update"
        '
        'OPDRegistrationToolStripMenuItem
        '
        Me.OPDRegistrationToolStripMenuItem.Name = "OPDRegistrationToolStripMenuItem"
        Me.OPDRegistrationToolStripMenuItem.Size = New System.Drawing.Size(135, 24)
        Me.OPDRegistrationToolStripMenuItem.Text = "OPD Registration"
        '
        'OperationDateToolStripMenuItem
        '
        Me.OperationDateToolStripMenuItem.Name = "OperationDateToolStripMenuItem"
        Me.OperationDateToolStripMenuItem.Size = New System.Drawing.Size(124, 24)
        Me.OperationDateToolStripMenuItem.Text = "Operation Date"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.lblusernameeye)
        Me.GroupBox1.Location = New System.Drawing.Point(1, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(138, 524)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(3, 471)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(131, 20)
        Me.Label14.TabIndex = 54
        Me.Label14.Text = ":  Active User  :"
        '
        'lblusernameeye
        '
        Me.lblusernameeye.AutoSize = True
        Me.lblusernameeye.BackColor = System.Drawing.Color.Transparent
        Me.lblusernameeye.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblusernameeye.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblusernameeye.Location = New System.Drawing.Point(26, 497)
        Me.lblusernameeye.Name = "lblusernameeye"
        Me.lblusernameeye.Size = New System.Drawing.Size(74, 18)
        Me.lblusernameeye.TabIndex = 53
        Me.lblusernameeye.Text = "username"
        '
        'Labelcompany
        '
        Me.Labelcompany.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Labelcompany.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Labelcompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelcompany.Location = New System.Drawing.Point(181, 167)
        Me.Labelcompany.Margin = New System.Windows.Forms.Padding(4)
        Me.Labelcompany.Name = "Labelcompany"
        Me.Labelcompany.ReadOnly = True
        Me.Labelcompany.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Labelcompany.Size = New System.Drawing.Size(90, 15)
        Me.Labelcompany.TabIndex = 53
        Me.Labelcompany.TabStop = False
        Me.Labelcompany.Text = "homepic1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(62, 165)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 16)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Home Page Pic : "
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.lblcityname)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Labelcompany)
        Me.Panel1.Controls.Add(Me.lblstatename)
        Me.Panel1.Controls.Add(Me.lblsoftwarecodeopen)
        Me.Panel1.Controls.Add(Me.homepicadd1)
        Me.Panel1.Controls.Add(Me.DateTimePicker3to)
        Me.Panel1.Controls.Add(Me.DATETIMEPIKER1today)
        Me.Panel1.Controls.Add(Me.lbltime)
        Me.Panel1.Controls.Add(Me.Label26dataname)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.lblpcnamewithdate)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label12mac)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.lblmobileno1)
        Me.Panel1.Controls.Add(Me.lblregno)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.lblmobil)
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.lblwebsite)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.lblemailid)
        Me.Panel1.Controls.Add(Me.Label6path)
        Me.Panel1.Controls.Add(Me.Labeldays)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label4ip)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.DateTimePicker2)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Labelmob1)
        Me.Panel1.Controls.Add(Me.Labeladd2)
        Me.Panel1.Controls.Add(Me.Labeladd1)
        Me.Panel1.Controls.Add(Me.lblpcname)
        Me.Panel1.Location = New System.Drawing.Point(-1, 552)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1196, 197)
        Me.Panel1.TabIndex = 54
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(456, 128)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(115, 15)
        Me.Label8.TabIndex = 169
        Me.Label8.Text = "Service Provider."
        '
        'lblcityname
        '
        Me.lblcityname.AutoSize = True
        Me.lblcityname.Location = New System.Drawing.Point(78, 149)
        Me.lblcityname.Name = "lblcityname"
        Me.lblcityname.Size = New System.Drawing.Size(62, 16)
        Me.lblcityname.TabIndex = 167
        Me.lblcityname.Text = "cityname"
        '
        'lblstatename
        '
        Me.lblstatename.AutoSize = True
        Me.lblstatename.Location = New System.Drawing.Point(155, 148)
        Me.lblstatename.Name = "lblstatename"
        Me.lblstatename.Size = New System.Drawing.Size(71, 16)
        Me.lblstatename.TabIndex = 166
        Me.lblstatename.Text = "statename"
        '
        'lblsoftwarecodeopen
        '
        Me.lblsoftwarecodeopen.AutoSize = True
        Me.lblsoftwarecodeopen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsoftwarecodeopen.Location = New System.Drawing.Point(1129, 81)
        Me.lblsoftwarecodeopen.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblsoftwarecodeopen.Name = "lblsoftwarecodeopen"
        Me.lblsoftwarecodeopen.Size = New System.Drawing.Size(16, 16)
        Me.lblsoftwarecodeopen.TabIndex = 165
        Me.lblsoftwarecodeopen.Text = "0"
        '
        'homepicadd1
        '
        Me.homepicadd1.AutoSize = True
        Me.homepicadd1.BackColor = System.Drawing.Color.Transparent
        Me.homepicadd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.homepicadd1.ForeColor = System.Drawing.Color.Maroon
        Me.homepicadd1.Location = New System.Drawing.Point(742, 167)
        Me.homepicadd1.Name = "homepicadd1"
        Me.homepicadd1.Size = New System.Drawing.Size(83, 15)
        Me.homepicadd1.TabIndex = 28
        Me.homepicadd1.Text = "homepicadd1"
        '
        'DateTimePicker3to
        '
        Me.DateTimePicker3to.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker3to.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3to.Location = New System.Drawing.Point(1102, 27)
        Me.DateTimePicker3to.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker3to.Name = "DateTimePicker3to"
        Me.DateTimePicker3to.Size = New System.Drawing.Size(86, 22)
        Me.DateTimePicker3to.TabIndex = 53
        '
        'DATETIMEPIKER1today
        '
        Me.DATETIMEPIKER1today.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DATETIMEPIKER1today.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKER1today.Location = New System.Drawing.Point(1007, 27)
        Me.DATETIMEPIKER1today.Margin = New System.Windows.Forms.Padding(4)
        Me.DATETIMEPIKER1today.Name = "DATETIMEPIKER1today"
        Me.DATETIMEPIKER1today.Size = New System.Drawing.Size(94, 22)
        Me.DATETIMEPIKER1today.TabIndex = 52
        '
        'lbltime
        '
        Me.lbltime.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbltime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lbltime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltime.Location = New System.Drawing.Point(1006, 7)
        Me.lbltime.Margin = New System.Windows.Forms.Padding(4)
        Me.lbltime.Name = "lbltime"
        Me.lbltime.ReadOnly = True
        Me.lbltime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbltime.Size = New System.Drawing.Size(90, 15)
        Me.lbltime.TabIndex = 51
        Me.lbltime.TabStop = False
        Me.lbltime.Text = "0.0.0"
        '
        'Label26dataname
        '
        Me.Label26dataname.AutoSize = True
        Me.Label26dataname.BackColor = System.Drawing.Color.Transparent
        Me.Label26dataname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26dataname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label26dataname.Location = New System.Drawing.Point(1057, 166)
        Me.Label26dataname.Name = "Label26dataname"
        Me.Label26dataname.Size = New System.Drawing.Size(44, 15)
        Me.Label26dataname.TabIndex = 50
        Me.Label26dataname.Text = "tortanix1"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(309, 144)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 28
        Me.PictureBox3.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(15, 3)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(295, 118)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 49
        Me.PictureBox6.TabStop = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Silver
        Me.Label27.Location = New System.Drawing.Point(573, 127)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 16)
        Me.Label27.TabIndex = 48
        Me.Label27.Text = "-"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(453, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(151, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "COMPANYNAME"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Brown
        Me.Label7.Location = New System.Drawing.Point(449, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(172, 24)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "COMPANYNAME"
        '
        'lblpcnamewithdate
        '
        Me.lblpcnamewithdate.AutoSize = True
        Me.lblpcnamewithdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblpcnamewithdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpcnamewithdate.ForeColor = System.Drawing.Color.Maroon
        Me.lblpcnamewithdate.Location = New System.Drawing.Point(475, 168)
        Me.lblpcnamewithdate.Name = "lblpcnamewithdate"
        Me.lblpcnamewithdate.Size = New System.Drawing.Size(222, 15)
        Me.lblpcnamewithdate.TabIndex = 45
        Me.lblpcnamewithdate.Text = "-------------------------------------------"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(885, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 16)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Cureent Time :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(975, 119)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(14, 15)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "0"
        '
        'Label12mac
        '
        Me.Label12mac.AutoSize = True
        Me.Label12mac.BackColor = System.Drawing.Color.Transparent
        Me.Label12mac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12mac.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12mac.Location = New System.Drawing.Point(939, 147)
        Me.Label12mac.Name = "Label12mac"
        Me.Label12mac.Size = New System.Drawing.Size(16, 16)
        Me.Label12mac.TabIndex = 40
        Me.Label12mac.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(888, 146)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 16)
        Me.Label11.TabIndex = 39
        Me.Label11.Text = "L.no->"
        '
        'lblmobileno1
        '
        Me.lblmobileno1.AutoSize = True
        Me.lblmobileno1.ForeColor = System.Drawing.Color.Silver
        Me.lblmobileno1.Location = New System.Drawing.Point(766, 108)
        Me.lblmobileno1.Name = "lblmobileno1"
        Me.lblmobileno1.Size = New System.Drawing.Size(56, 16)
        Me.lblmobileno1.TabIndex = 38
        Me.lblmobileno1.Text = "Label11"
        '
        'lblregno
        '
        Me.lblregno.AutoSize = True
        Me.lblregno.ForeColor = System.Drawing.Color.Silver
        Me.lblregno.Location = New System.Drawing.Point(766, 91)
        Me.lblregno.Name = "lblregno"
        Me.lblregno.Size = New System.Drawing.Size(56, 16)
        Me.lblregno.TabIndex = 37
        Me.lblregno.Text = "Label11"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(1120, 121)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(74, 68)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 30
        Me.PictureBox4.TabStop = False
        '
        'lblmobil
        '
        Me.lblmobil.AutoSize = True
        Me.lblmobil.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblmobil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmobil.ForeColor = System.Drawing.Color.Silver
        Me.lblmobil.Location = New System.Drawing.Point(690, 109)
        Me.lblmobil.Name = "lblmobil"
        Me.lblmobil.Size = New System.Drawing.Size(61, 16)
        Me.lblmobil.TabIndex = 35
        Me.lblmobil.Text = "MOB NO"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.Yellow
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(703, 168)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(122, 20)
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Import Picture"
        '
        'lblwebsite
        '
        Me.lblwebsite.AutoSize = True
        Me.lblwebsite.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblwebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwebsite.ForeColor = System.Drawing.Color.Silver
        Me.lblwebsite.Location = New System.Drawing.Point(455, 108)
        Me.lblwebsite.Name = "lblwebsite"
        Me.lblwebsite.Size = New System.Drawing.Size(69, 16)
        Me.lblwebsite.TabIndex = 34
        Me.lblwebsite.Text = "WEBSITE"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Silver
        Me.Label10.Location = New System.Drawing.Point(690, 89)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(66, 16)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "REG NO :"
        '
        'lblemailid
        '
        Me.lblemailid.AutoSize = True
        Me.lblemailid.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblemailid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblemailid.ForeColor = System.Drawing.Color.Silver
        Me.lblemailid.Location = New System.Drawing.Point(455, 90)
        Me.lblemailid.Name = "lblemailid"
        Me.lblemailid.Size = New System.Drawing.Size(60, 16)
        Me.lblemailid.TabIndex = 31
        Me.lblemailid.Text = "EMAILID"
        '
        'Label6path
        '
        Me.Label6path.AutoSize = True
        Me.Label6path.Location = New System.Drawing.Point(886, 130)
        Me.Label6path.Name = "Label6path"
        Me.Label6path.Size = New System.Drawing.Size(75, 16)
        Me.Label6path.TabIndex = 22
        Me.Label6path.Text = "Label6path"
        '
        'Labeldays
        '
        Me.Labeldays.AutoSize = True
        Me.Labeldays.BackColor = System.Drawing.Color.Transparent
        Me.Labeldays.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeldays.ForeColor = System.Drawing.Color.Maroon
        Me.Labeldays.Location = New System.Drawing.Point(1151, 5)
        Me.Labeldays.Name = "Labeldays"
        Me.Labeldays.Size = New System.Drawing.Size(17, 18)
        Me.Labeldays.TabIndex = 27
        Me.Labeldays.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(1095, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 18)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Days :"
        '
        'Label4ip
        '
        Me.Label4ip.AutoSize = True
        Me.Label4ip.BackColor = System.Drawing.Color.Transparent
        Me.Label4ip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4ip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4ip.Location = New System.Drawing.Point(939, 165)
        Me.Label4ip.Name = "Label4ip"
        Me.Label4ip.Size = New System.Drawing.Size(16, 16)
        Me.Label4ip.TabIndex = 24
        Me.Label4ip.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(887, 165)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 16)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "L.no"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(885, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 16)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Pc Name :"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarMonthBackground = System.Drawing.Color.Gray
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(1006, 76)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(120, 24)
        Me.DateTimePicker2.TabIndex = 21
        Me.DateTimePicker2.Value = New Date(2024, 1, 1, 0, 0, 0, 0)
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.Gray
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(1006, 52)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(120, 24)
        Me.DateTimePicker1.TabIndex = 20
        Me.DateTimePicker1.Value = New Date(2024, 1, 1, 0, 0, 0, 0)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(887, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 16)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Year :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(887, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 16)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "Current Date :"
        '
        'Labelmob1
        '
        Me.Labelmob1.AutoSize = True
        Me.Labelmob1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Labelmob1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelmob1.ForeColor = System.Drawing.Color.Silver
        Me.Labelmob1.Location = New System.Drawing.Point(455, 72)
        Me.Labelmob1.Name = "Labelmob1"
        Me.Labelmob1.Size = New System.Drawing.Size(85, 16)
        Me.Labelmob1.TabIndex = 5
        Me.Labelmob1.Text = "LOGINPATH"
        '
        'Labeladd2
        '
        Me.Labeladd2.AutoSize = True
        Me.Labeladd2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Labeladd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeladd2.ForeColor = System.Drawing.Color.Silver
        Me.Labeladd2.Location = New System.Drawing.Point(455, 55)
        Me.Labeladd2.Name = "Labeladd2"
        Me.Labeladd2.Size = New System.Drawing.Size(50, 16)
        Me.Labeladd2.TabIndex = 4
        Me.Labeladd2.Text = "ADD2  "
        '
        'Labeladd1
        '
        Me.Labeladd1.AutoSize = True
        Me.Labeladd1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Labeladd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeladd1.ForeColor = System.Drawing.Color.Silver
        Me.Labeladd1.Location = New System.Drawing.Point(455, 38)
        Me.Labeladd1.Name = "Labeladd1"
        Me.Labeladd1.Size = New System.Drawing.Size(44, 16)
        Me.Labeladd1.TabIndex = 3
        Me.Labeladd1.Text = "ADD1"
        '
        'lblpcname
        '
        Me.lblpcname.AutoSize = True
        Me.lblpcname.BackColor = System.Drawing.Color.Transparent
        Me.lblpcname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpcname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblpcname.Location = New System.Drawing.Point(975, 103)
        Me.lblpcname.Name = "lblpcname"
        Me.lblpcname.Size = New System.Drawing.Size(14, 15)
        Me.lblpcname.TabIndex = 25
        Me.lblpcname.Text = "0"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(142, 34)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1053, 518)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'AccountToolStripMenuItem
        '
        Me.AccountToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReceiptToolStripMenuItem, Me.VoucherToolStripMenuItem})
        Me.AccountToolStripMenuItem.Name = "AccountToolStripMenuItem"
        Me.AccountToolStripMenuItem.Size = New System.Drawing.Size(75, 24)
        Me.AccountToolStripMenuItem.Text = "Account"
        '
        'ReceiptToolStripMenuItem
        '
        Me.ReceiptToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem2})
        Me.ReceiptToolStripMenuItem.Name = "ReceiptToolStripMenuItem"
        Me.ReceiptToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.ReceiptToolStripMenuItem.Text = "Receipt"
        '
        'VoucherToolStripMenuItem
        '
        Me.VoucherToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem1, Me.UpdateToolStripMenuItem1})
        Me.VoucherToolStripMenuItem.Name = "VoucherToolStripMenuItem"
        Me.VoucherToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.VoucherToolStripMenuItem.Text = "Voucher"
        '
        'NewToolStripMenuItem1
        '
        Me.NewToolStripMenuItem1.Name = "NewToolStripMenuItem1"
        Me.NewToolStripMenuItem1.Size = New System.Drawing.Size(152, 24)
        Me.NewToolStripMenuItem1.Text = "New"
        '
        'UpdateToolStripMenuItem1
        '
        Me.UpdateToolStripMenuItem1.Name = "UpdateToolStripMenuItem1"
        Me.UpdateToolStripMenuItem1.Size = New System.Drawing.Size(152, 24)
        Me.UpdateToolStripMenuItem1.Text = "Update"
        '
        'NewToolStripMenuItem2
        '
        Me.NewToolStripMenuItem2.Name = "NewToolStripMenuItem2"
        Me.NewToolStripMenuItem2.Size = New System.Drawing.Size(152, 24)
        Me.NewToolStripMenuItem2.Text = "New"
        '
        'ReportToolStripMenuItem
        '
        Me.ReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IncomeAndExpensesToolStripMenuItem})
        Me.ReportToolStripMenuItem.Name = "ReportToolStripMenuItem"
        Me.ReportToolStripMenuItem.Size = New System.Drawing.Size(66, 24)
        Me.ReportToolStripMenuItem.Text = "Report"
        '
        'IncomeAndExpensesToolStripMenuItem
        '
        Me.IncomeAndExpensesToolStripMenuItem.Name = "IncomeAndExpensesToolStripMenuItem"
        Me.IncomeAndExpensesToolStripMenuItem.Size = New System.Drawing.Size(242, 24)
        Me.IncomeAndExpensesToolStripMenuItem.Text = "Daily Collection And Exp"
        '
        'evlazoeyehomepage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LavenderBlush
        Me.ClientSize = New System.Drawing.Size(1370, 749)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "evlazoeyehomepage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "evlazoeyehomepage"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MasterEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Labelcompany As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblcityname As System.Windows.Forms.Label
    Friend WithEvents lblstatename As System.Windows.Forms.Label
    Friend WithEvents lblsoftwarecodeopen As System.Windows.Forms.Label
    Friend WithEvents homepicadd1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3to As System.Windows.Forms.DateTimePicker
    Friend WithEvents DATETIMEPIKER1today As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbltime As System.Windows.Forms.TextBox
    Friend WithEvents Label26dataname As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblpcnamewithdate As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label12mac As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblmobileno1 As System.Windows.Forms.Label
    Friend WithEvents lblregno As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents lblmobil As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblwebsite As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblemailid As System.Windows.Forms.Label
    Friend WithEvents Label6path As System.Windows.Forms.Label
    Friend WithEvents Labeldays As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4ip As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Labelmob1 As System.Windows.Forms.Label
    Friend WithEvents Labeladd2 As System.Windows.Forms.Label
    Friend WithEvents Labeladd1 As System.Windows.Forms.Label
    Friend WithEvents lblpcname As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents OPDRegistrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblusernameeye As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents OperationDateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DoctorNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiagnosisNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClinicNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CabineNoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceiptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VoucherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IncomeAndExpensesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
