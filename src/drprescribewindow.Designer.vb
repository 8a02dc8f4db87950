<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class drprescribewindow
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(drprescribewindow))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MasterEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DoctorNameRefToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeeSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegistrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MedicineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdviceMedicineTimeTableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErrorSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mainmenu = New System.Windows.Forms.GroupBox()
        Me.Button4eye = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1eye = New System.Windows.Forms.Button()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label2user = New System.Windows.Forms.TextBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Button2general = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Labelcompany = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblpcnamewithdate = New System.Windows.Forms.Label()
        Me.lbltime = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DateTimePicker3to = New System.Windows.Forms.DateTimePicker()
        Me.DATETIMEPIKER1today = New System.Windows.Forms.DateTimePicker()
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Labelmob1 = New System.Windows.Forms.Label()
        Me.Labeladd2 = New System.Windows.Forms.Label()
        Me.Labeladd1 = New System.Windows.Forms.Label()
        Me.lblpcname = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Linkregreport = New System.Windows.Forms.LinkLabel()
        Me.Linkdailyreg = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        Me.mainmenu.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MasterEntryToolStripMenuItem, Me.AccountsToolStripMenuItem, Me.SettingToolStripMenuItem, Me.CloseSoftwareToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1347, 28)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MasterEntryToolStripMenuItem
        '
        Me.MasterEntryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DoctorNameRefToolStripMenuItem, Me.FeeSetupToolStripMenuItem, Me.RegistrationToolStripMenuItem, Me.MedicineToolStripMenuItem, Me.AdviceMedicineTimeTableToolStripMenuItem})
        Me.MasterEntryToolStripMenuItem.Name = "MasterEntryToolStripMenuItem"
        Me.MasterEntryToolStripMenuItem.Size = New System.Drawing.Size(109, 24)
        Me.MasterEntryToolStripMenuItem.Text = "Master Entry"
        '
        'DoctorNameRefToolStripMenuItem
        '
        Me.DoctorNameRefToolStripMenuItem.Name = "DoctorNameRefToolStripMenuItem"
        Me.DoctorNameRefToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.DoctorNameRefToolStripMenuItem.Text = "Doctor Name (Ref)"
        '
        'FeeSetupToolStripMenuItem
        '
        Me.FeeSetupToolStripMenuItem.Name = "FeeSetupToolStripMenuItem"
        Me.FeeSetupToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.FeeSetupToolStripMenuItem.Text = "Fee Setup"
        '
        'RegistrationToolStripMenuItem
        '
        Me.RegistrationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewUpdateToolStripMenuItem})
        Me.RegistrationToolStripMenuItem.Name = "RegistrationToolStripMenuItem"
        Me.RegistrationToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.RegistrationToolStripMenuItem.Text = "Registration"
        '
        'NewUpdateToolStripMenuItem
        '
        Me.NewUpdateToolStripMenuItem.Name = "NewUpdateToolStripMenuItem"
        Me.NewUpdateToolStripMenuItem.Size = New System.Drawing.Size(163, 24)
        Me.NewUpdateToolStripMenuItem.Text = "New Update"
        '
        'MedicineToolStripMenuItem
        '
        Me.MedicineToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.UpdateToolStripMenuItem})
        Me.MedicineToolStripMenuItem.Name = "MedicineToolStripMenuItem"
        Me.MedicineToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.MedicineToolStripMenuItem.Text = "Medicine"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(128, 24)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(128, 24)
        Me.UpdateToolStripMenuItem.Text = "Update"
        '
        'AdviceMedicineTimeTableToolStripMenuItem
        '
        Me.AdviceMedicineTimeTableToolStripMenuItem.Name = "AdviceMedicineTimeTableToolStripMenuItem"
        Me.AdviceMedicineTimeTableToolStripMenuItem.Size = New System.Drawing.Size(272, 24)
        Me.AdviceMedicineTimeTableToolStripMenuItem.Text = "Advice Medicine Time & Table"
        '
        'AccountsToolStripMenuItem
        '
        Me.AccountsToolStripMenuItem.Name = "AccountsToolStripMenuItem"
        Me.AccountsToolStripMenuItem.Size = New System.Drawing.Size(83, 24)
        Me.AccountsToolStripMenuItem.Text = "Accounts"
        '
        'SettingToolStripMenuItem
        '
        Me.SettingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingToolStripMenuItem1, Me.ErrorSetupToolStripMenuItem})
        Me.SettingToolStripMenuItem.Name = "SettingToolStripMenuItem"
        Me.SettingToolStripMenuItem.Size = New System.Drawing.Size(60, 24)
        Me.SettingToolStripMenuItem.Text = "Setup"
        '
        'SettingToolStripMenuItem1
        '
        Me.SettingToolStripMenuItem1.Name = "SettingToolStripMenuItem1"
        Me.SettingToolStripMenuItem1.Size = New System.Drawing.Size(156, 24)
        Me.SettingToolStripMenuItem1.Text = "Setting"
        '
        'ErrorSetupToolStripMenuItem
        '
        Me.ErrorSetupToolStripMenuItem.Name = "ErrorSetupToolStripMenuItem"
        Me.ErrorSetupToolStripMenuItem.Size = New System.Drawing.Size(156, 24)
        Me.ErrorSetupToolStripMenuItem.Text = "Error Setup"
        '
        'CloseSoftwareToolStripMenuItem
        '
        Me.CloseSoftwareToolStripMenuItem.Name = "CloseSoftwareToolStripMenuItem"
        Me.CloseSoftwareToolStripMenuItem.Size = New System.Drawing.Size(121, 24)
        Me.CloseSoftwareToolStripMenuItem.Text = "Close Software"
        '
        'mainmenu
        '
        Me.mainmenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.mainmenu.Controls.Add(Me.Button4eye)
        Me.mainmenu.Controls.Add(Me.Button3)
        Me.mainmenu.Controls.Add(Me.Button1eye)
        Me.mainmenu.Controls.Add(Me.PictureBox7)
        Me.mainmenu.Controls.Add(Me.Label2user)
        Me.mainmenu.Controls.Add(Me.PictureBox5)
        Me.mainmenu.Controls.Add(Me.Button2general)
        Me.mainmenu.Location = New System.Drawing.Point(0, 28)
        Me.mainmenu.Name = "mainmenu"
        Me.mainmenu.Size = New System.Drawing.Size(224, 719)
        Me.mainmenu.TabIndex = 5
        Me.mainmenu.TabStop = False
        Me.mainmenu.Text = "---"
        '
        'Button4eye
        '
        Me.Button4eye.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4eye.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4eye.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4eye.ForeColor = System.Drawing.Color.White
        Me.Button4eye.Location = New System.Drawing.Point(6, 268)
        Me.Button4eye.Name = "Button4eye"
        Me.Button4eye.Size = New System.Drawing.Size(212, 38)
        Me.Button4eye.TabIndex = 33
        Me.Button4eye.Text = "Risk Bond.(Eye)"
        Me.Button4eye.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(7, 308)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(212, 38)
        Me.Button3.TabIndex = 32
        Me.Button3.Text = "Report"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button1eye
        '
        Me.Button1eye.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1eye.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1eye.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1eye.ForeColor = System.Drawing.Color.White
        Me.Button1eye.Location = New System.Drawing.Point(5, 227)
        Me.Button1eye.Name = "Button1eye"
        Me.Button1eye.Size = New System.Drawing.Size(212, 38)
        Me.Button1eye.TabIndex = 31
        Me.Button1eye.Text = "Patient Registration.(Eye)"
        Me.Button1eye.UseVisualStyleBackColor = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(7, 594)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(195, 109)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 30
        Me.PictureBox7.TabStop = False
        '
        'Label2user
        '
        Me.Label2user.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2user.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label2user.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2user.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2user.Location = New System.Drawing.Point(33, 158)
        Me.Label2user.Name = "Label2user"
        Me.Label2user.Size = New System.Drawing.Size(152, 15)
        Me.Label2user.TabIndex = 28
        Me.Label2user.Text = "----"
        Me.Label2user.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(33, 11)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(150, 143)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 27
        Me.PictureBox5.TabStop = False
        '
        'Button2general
        '
        Me.Button2general.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2general.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2general.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2general.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2general.Location = New System.Drawing.Point(4, 185)
        Me.Button2general.Name = "Button2general"
        Me.Button2general.Size = New System.Drawing.Size(212, 38)
        Me.Button2general.TabIndex = 9
        Me.Button2general.Text = "Patient Registration(G)"
        Me.Button2general.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Labelcompany)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.lblpcnamewithdate)
        Me.Panel1.Controls.Add(Me.lbltime)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.DateTimePicker3to)
        Me.Panel1.Controls.Add(Me.DATETIMEPIKER1today)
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
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Labelmob1)
        Me.Panel1.Controls.Add(Me.Labeladd2)
        Me.Panel1.Controls.Add(Me.Labeladd1)
        Me.Panel1.Controls.Add(Me.lblpcname)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Location = New System.Drawing.Point(9, 547)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1309, 197)
        Me.Panel1.TabIndex = 4
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(698, 150)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 16)
        Me.Label27.TabIndex = 48
        Me.Label27.Text = "-"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(591, 149)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(94, 16)
        Me.Label26.TabIndex = 47
        Me.Label26.Text = "Person Name:"
        '
        'Labelcompany
        '
        Me.Labelcompany.AutoSize = True
        Me.Labelcompany.BackColor = System.Drawing.Color.White
        Me.Labelcompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelcompany.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Labelcompany.Location = New System.Drawing.Point(589, 8)
        Me.Labelcompany.Name = "Labelcompany"
        Me.Labelcompany.Size = New System.Drawing.Size(151, 20)
        Me.Labelcompany.TabIndex = 2
        Me.Labelcompany.Text = "COMPANYNAME"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(218, 3)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(307, 129)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 28
        Me.PictureBox3.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Brown
        Me.Label7.Location = New System.Drawing.Point(585, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(172, 24)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "COMPANYNAME"
        '
        'lblpcnamewithdate
        '
        Me.lblpcnamewithdate.AutoSize = True
        Me.lblpcnamewithdate.BackColor = System.Drawing.Color.White
        Me.lblpcnamewithdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpcnamewithdate.ForeColor = System.Drawing.Color.Maroon
        Me.lblpcnamewithdate.Location = New System.Drawing.Point(590, 173)
        Me.lblpcnamewithdate.Name = "lblpcnamewithdate"
        Me.lblpcnamewithdate.Size = New System.Drawing.Size(222, 15)
        Me.lblpcnamewithdate.TabIndex = 45
        Me.lblpcnamewithdate.Text = "-------------------------------------------"
        '
        'lbltime
        '
        Me.lbltime.AutoSize = True
        Me.lbltime.BackColor = System.Drawing.Color.Transparent
        Me.lbltime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbltime.Location = New System.Drawing.Point(1126, 7)
        Me.lbltime.Name = "lbltime"
        Me.lbltime.Size = New System.Drawing.Size(16, 16)
        Me.lbltime.TabIndex = 44
        Me.lbltime.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(1000, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 16)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "Cureent Time :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(1090, 121)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(14, 15)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "0"
        '
        'DateTimePicker3to
        '
        Me.DateTimePicker3to.CalendarMonthBackground = System.Drawing.Color.Gray
        Me.DateTimePicker3to.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker3to.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3to.Location = New System.Drawing.Point(1217, 29)
        Me.DateTimePicker3to.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker3to.Name = "DateTimePicker3to"
        Me.DateTimePicker3to.Size = New System.Drawing.Size(88, 22)
        Me.DateTimePicker3to.TabIndex = 41
        '
        'DATETIMEPIKER1today
        '
        Me.DATETIMEPIKER1today.CalendarMonthBackground = System.Drawing.Color.Gray
        Me.DATETIMEPIKER1today.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DATETIMEPIKER1today.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKER1today.Location = New System.Drawing.Point(1121, 29)
        Me.DATETIMEPIKER1today.Margin = New System.Windows.Forms.Padding(4)
        Me.DATETIMEPIKER1today.Name = "DATETIMEPIKER1today"
        Me.DATETIMEPIKER1today.Size = New System.Drawing.Size(93, 22)
        Me.DATETIMEPIKER1today.TabIndex = 17
        '
        'Label12mac
        '
        Me.Label12mac.AutoSize = True
        Me.Label12mac.BackColor = System.Drawing.Color.Transparent
        Me.Label12mac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12mac.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12mac.Location = New System.Drawing.Point(1054, 149)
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
        Me.Label11.Location = New System.Drawing.Point(1003, 148)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 16)
        Me.Label11.TabIndex = 39
        Me.Label11.Text = "L.no->"
        '
        'lblmobileno1
        '
        Me.lblmobileno1.AutoSize = True
        Me.lblmobileno1.Location = New System.Drawing.Point(306, 166)
        Me.lblmobileno1.Name = "lblmobileno1"
        Me.lblmobileno1.Size = New System.Drawing.Size(45, 13)
        Me.lblmobileno1.TabIndex = 38
        Me.lblmobileno1.Text = "Label11"
        '
        'lblregno
        '
        Me.lblregno.AutoSize = True
        Me.lblregno.Location = New System.Drawing.Point(303, 146)
        Me.lblregno.Name = "lblregno"
        Me.lblregno.Size = New System.Drawing.Size(45, 13)
        Me.lblregno.TabIndex = 37
        Me.lblregno.Text = "Label11"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(1235, 123)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(74, 68)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 30
        Me.PictureBox4.TabStop = False
        '
        'lblmobil
        '
        Me.lblmobil.AutoSize = True
        Me.lblmobil.BackColor = System.Drawing.Color.White
        Me.lblmobil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmobil.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblmobil.Location = New System.Drawing.Point(225, 167)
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
        Me.LinkLabel1.Location = New System.Drawing.Point(818, 170)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(122, 20)
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Import Picture"
        '
        'lblwebsite
        '
        Me.lblwebsite.AutoSize = True
        Me.lblwebsite.BackColor = System.Drawing.Color.White
        Me.lblwebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwebsite.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblwebsite.Location = New System.Drawing.Point(591, 129)
        Me.lblwebsite.Name = "lblwebsite"
        Me.lblwebsite.Size = New System.Drawing.Size(69, 16)
        Me.lblwebsite.TabIndex = 34
        Me.lblwebsite.Text = "WEBSITE"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(227, 144)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(66, 16)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "REG NO :"
        '
        'lblemailid
        '
        Me.lblemailid.AutoSize = True
        Me.lblemailid.BackColor = System.Drawing.Color.White
        Me.lblemailid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblemailid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblemailid.Location = New System.Drawing.Point(591, 108)
        Me.lblemailid.Name = "lblemailid"
        Me.lblemailid.Size = New System.Drawing.Size(60, 16)
        Me.lblemailid.TabIndex = 31
        Me.lblemailid.Text = "EMAILID"
        '
        'Label6path
        '
        Me.Label6path.AutoSize = True
        Me.Label6path.Location = New System.Drawing.Point(1001, 132)
        Me.Label6path.Name = "Label6path"
        Me.Label6path.Size = New System.Drawing.Size(60, 13)
        Me.Label6path.TabIndex = 22
        Me.Label6path.Text = "Label6path"
        '
        'Labeldays
        '
        Me.Labeldays.AutoSize = True
        Me.Labeldays.BackColor = System.Drawing.Color.Transparent
        Me.Labeldays.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeldays.ForeColor = System.Drawing.Color.Maroon
        Me.Labeldays.Location = New System.Drawing.Point(1266, 7)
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
        Me.Label9.Location = New System.Drawing.Point(1210, 7)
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
        Me.Label4ip.Location = New System.Drawing.Point(1054, 167)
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
        Me.Label6.Location = New System.Drawing.Point(1002, 167)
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
        Me.Label5.Location = New System.Drawing.Point(1000, 102)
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
        Me.DateTimePicker2.Location = New System.Drawing.Point(1121, 78)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(120, 24)
        Me.DateTimePicker2.TabIndex = 21
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.Gray
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(1121, 54)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(120, 24)
        Me.DateTimePicker1.TabIndex = 20
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(1002, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 16)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Year :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(1002, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Current Date :"
        '
        'Labelmob1
        '
        Me.Labelmob1.AutoSize = True
        Me.Labelmob1.BackColor = System.Drawing.Color.White
        Me.Labelmob1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelmob1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labelmob1.Location = New System.Drawing.Point(591, 87)
        Me.Labelmob1.Name = "Labelmob1"
        Me.Labelmob1.Size = New System.Drawing.Size(85, 16)
        Me.Labelmob1.TabIndex = 5
        Me.Labelmob1.Text = "LOGINPATH"
        '
        'Labeladd2
        '
        Me.Labeladd2.AutoSize = True
        Me.Labeladd2.BackColor = System.Drawing.Color.White
        Me.Labeladd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeladd2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labeladd2.Location = New System.Drawing.Point(591, 63)
        Me.Labeladd2.Name = "Labeladd2"
        Me.Labeladd2.Size = New System.Drawing.Size(50, 16)
        Me.Labeladd2.TabIndex = 4
        Me.Labeladd2.Text = "ADD2  "
        '
        'Labeladd1
        '
        Me.Labeladd1.AutoSize = True
        Me.Labeladd1.BackColor = System.Drawing.Color.White
        Me.Labeladd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeladd1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labeladd1.Location = New System.Drawing.Point(591, 40)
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
        Me.lblpcname.Location = New System.Drawing.Point(1090, 105)
        Me.lblpcname.Name = "lblpcname"
        Me.lblpcname.Size = New System.Drawing.Size(14, 15)
        Me.lblpcname.TabIndex = 25
        Me.lblpcname.Text = "0"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox4.Controls.Add(Me.PictureBox6)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Location = New System.Drawing.Point(216, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(363, 129)
        Me.GroupBox4.TabIndex = 46
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "----"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(2, -49)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(232, 49)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 31
        Me.PictureBox6.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.DarkGray
        Me.Label25.Location = New System.Drawing.Point(234, 111)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(123, 13)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "Copy Rights Northwind Soft"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(2, 79)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(239, 36)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "Sale Enquiry No : 5550100100 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Service No         " & _
            ": 5550100200"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(2, 55)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(358, 16)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "12 Example Street, Sample Town - 00"
        '
        'Linkregreport
        '
        Me.Linkregreport.AutoSize = True
        Me.Linkregreport.BackColor = System.Drawing.Color.Silver
        Me.Linkregreport.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Linkregreport.ForeColor = System.Drawing.Color.White
        Me.Linkregreport.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Linkregreport.Location = New System.Drawing.Point(1107, 53)
        Me.Linkregreport.Name = "Linkregreport"
        Me.Linkregreport.Size = New System.Drawing.Size(167, 20)
        Me.Linkregreport.TabIndex = 11
        Me.Linkregreport.TabStop = True
        Me.Linkregreport.Text = "Registration Report"
        '
        'Linkdailyreg
        '
        Me.Linkdailyreg.AutoSize = True
        Me.Linkdailyreg.BackColor = System.Drawing.Color.Silver
        Me.Linkdailyreg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Linkdailyreg.ForeColor = System.Drawing.Color.White
        Me.Linkdailyreg.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Linkdailyreg.Location = New System.Drawing.Point(1107, 31)
        Me.Linkdailyreg.Name = "Linkdailyreg"
        Me.Linkdailyreg.Size = New System.Drawing.Size(209, 20)
        Me.Linkdailyreg.TabIndex = 10
        Me.Linkdailyreg.TabStop = True
        Me.Linkdailyreg.Text = "Daily Collection And Exp."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(224, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1094, 517)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'drprescribewindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1347, 745)
        Me.Controls.Add(Me.Linkregreport)
        Me.Controls.Add(Me.Linkdailyreg)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.mainmenu)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "drprescribewindow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "drprescribewindow"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.mainmenu.ResumeLayout(False)
        Me.mainmenu.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mainmenu As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2user As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2general As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Labelcompany As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblpcnamewithdate As System.Windows.Forms.Label
    Friend WithEvents lbltime As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3to As System.Windows.Forms.DateTimePicker
    Friend WithEvents DATETIMEPIKER1today As System.Windows.Forms.DateTimePicker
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
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Labelmob1 As System.Windows.Forms.Label
    Friend WithEvents Labeladd2 As System.Windows.Forms.Label
    Friend WithEvents Labeladd1 As System.Windows.Forms.Label
    Friend WithEvents lblpcname As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Linkregreport As System.Windows.Forms.LinkLabel
    Friend WithEvents Linkdailyreg As System.Windows.Forms.LinkLabel
    Friend WithEvents MasterEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseSoftwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DoctorNameRefToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FeeSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErrorSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1eye As System.Windows.Forms.Button
    Friend WithEvents RegistrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents MedicineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdviceMedicineTimeTableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button4eye As System.Windows.Forms.Button
End Class
