Partial Class lanviniapathoerp
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblusernamepatho = New System.Windows.Forms.Label()
        Me.NewToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptVoucherReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PatientLedzerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TestNameGroupListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DaiyReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SampleBookingFindingReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WorkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NnnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PatientTestReportQuickToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.SettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewItemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PackageSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErrorCheckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox7foradd = New System.Windows.Forms.PictureBox()
        Me.homepicadd1 = New System.Windows.Forms.Label()
        Me.GroupBox6gold = New System.Windows.Forms.GroupBox()
        Me.GroupBox7silver = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TransaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoftwareSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DoctorNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestGroupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EwToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PatientTestReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SampleUpdateDelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.MultiTestReprintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Labeldays = New System.Windows.Forms.Label()
        Me.Label4ip = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DATETIMEPIKER1today = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DATETIMEPIKER1today = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblpcnamepatho = New System.Windows.Forms.Label()
        Me.WidalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestBookingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbltime = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.cmbversion = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbversion = New System.Windows.Forms.Label()
        Me.ErrorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportColouArrowHLMarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.UserReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PathoTestDublicateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DoctorAndTestWiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SingleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PersonWiseAndTestWiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BatchWiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WhatsAppAtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblproviderdetails = New System.Windows.Forms.TextBox()
        Me.lbl21lblproviderdetails = New System.Windows.Forms.Label()
        Me.NewToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpForWorkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiDeletingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblwebsite = New System.Windows.Forms.Label()
        Me.lbllabregno = New System.Windows.Forms.Label()
        Me.TestMethodDeleteAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestAscendingNoUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewReporToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeriesNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestRemarksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseEstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestFormulaSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VoucherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommissionRateSetupDoctorTestLabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DirectTestReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox6gold.SuspendLayout()
        Me.GroupBox7silver.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox7foradd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblusernamepatho
        '
        Me.lblusernamepatho.Location = New System.Drawing.Point(10, 150)
        Me.lblusernamepatho.Name = "lblusernamepatho"
        Me.lblusernamepatho.Size = New System.Drawing.Size(160, 20)
        Me.lblusernamepatho.TabIndex = 0
        Me.lblusernamepatho.Text = ""
        '
        'NewToolStripMenuItem5
        '
        Me.NewToolStripMenuItem5.Name = "NewToolStripMenuItem5"
        Me.NewToolStripMenuItem5.Size = New System.Drawing.Size(180, 22)
        Me.NewToolStripMenuItem5.Text = "New"
        '
        'ReceiptVoucherReportToolStripMenuItem
        '
        Me.ReceiptVoucherReportToolStripMenuItem.Name = "ReceiptVoucherReportToolStripMenuItem"
        Me.ReceiptVoucherReportToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ReceiptVoucherReportToolStripMenuItem.Text = "Receipt Voucher Report"
        '
        'PatientLedzerToolStripMenuItem
        '
        Me.PatientLedzerToolStripMenuItem.Name = "PatientLedzerToolStripMenuItem"
        Me.PatientLedzerToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PatientLedzerToolStripMenuItem.Text = "Patient Ledzer"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(180, 150)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(160, 20)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = ""
        '
        'TestNameGroupListToolStripMenuItem
        '
        Me.TestNameGroupListToolStripMenuItem.Name = "TestNameGroupListToolStripMenuItem"
        Me.TestNameGroupListToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TestNameGroupListToolStripMenuItem.Text = "Test Name Group List"
        '
        'DaiyReportToolStripMenuItem
        '
        Me.DaiyReportToolStripMenuItem.Name = "DaiyReportToolStripMenuItem"
        Me.DaiyReportToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DaiyReportToolStripMenuItem.Text = "Daiy Report"
        '
        'SampleBookingFindingReportToolStripMenuItem
        '
        Me.SampleBookingFindingReportToolStripMenuItem.Name = "SampleBookingFindingReportToolStripMenuItem"
        Me.SampleBookingFindingReportToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SampleBookingFindingReportToolStripMenuItem.Text = "Sample Booking Finding Report"
        '
        'WorkToolStripMenuItem
        '
        Me.WorkToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NnnToolStripMenuItem})
        Me.WorkToolStripMenuItem.Name = "WorkToolStripMenuItem"
        Me.WorkToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.WorkToolStripMenuItem.Text = "Work"
        '
        'NnnToolStripMenuItem
        '
        Me.NnnToolStripMenuItem.Name = "NnnToolStripMenuItem"
        Me.NnnToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.NnnToolStripMenuItem.Text = "Nnn"
        '
        'NewToolStripMenuItem6
        '
        Me.NewToolStripMenuItem6.Name = "NewToolStripMenuItem6"
        Me.NewToolStripMenuItem6.Size = New System.Drawing.Size(180, 22)
        Me.NewToolStripMenuItem6.Text = "New"
        '
        'NewToolStripMenuItem11
        '
        Me.NewToolStripMenuItem11.Name = "NewToolStripMenuItem11"
        Me.NewToolStripMenuItem11.Size = New System.Drawing.Size(180, 22)
        Me.NewToolStripMenuItem11.Text = "New"
        '
        'UpdateToolStripMenuItem6
        '
        Me.UpdateToolStripMenuItem6.Name = "UpdateToolStripMenuItem6"
        Me.UpdateToolStripMenuItem6.Size = New System.Drawing.Size(180, 22)
        Me.UpdateToolStripMenuItem6.Text = "Update"
        '
        'NewToolStripMenuItem7
        '
        Me.NewToolStripMenuItem7.Name = "NewToolStripMenuItem7"
        Me.NewToolStripMenuItem7.Size = New System.Drawing.Size(180, 22)
        Me.NewToolStripMenuItem7.Text = "New"
        '
        'UpdateToolStripMenuItem2
        '
        Me.UpdateToolStripMenuItem2.Name = "UpdateToolStripMenuItem2"
        Me.UpdateToolStripMenuItem2.Size = New System.Drawing.Size(180, 22)
        Me.UpdateToolStripMenuItem2.Text = "Update"
        '
        'NewToolStripMenuItem8
        '
        Me.NewToolStripMenuItem8.Name = "NewToolStripMenuItem8"
        Me.NewToolStripMenuItem8.Size = New System.Drawing.Size(180, 22)
        Me.NewToolStripMenuItem8.Text = "New"
        '
        'UpdateToolStripMenuItem3
        '
        Me.UpdateToolStripMenuItem3.Name = "UpdateToolStripMenuItem3"
        Me.UpdateToolStripMenuItem3.Size = New System.Drawing.Size(180, 22)
        Me.UpdateToolStripMenuItem3.Text = "Update"
        '
        'SaleToolStripMenuItem
        '
        Me.SaleToolStripMenuItem.Name = "SaleToolStripMenuItem"
        Me.SaleToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SaleToolStripMenuItem.Text = "Sale"
        '
        'StockToolStripMenuItem
        '
        Me.StockToolStripMenuItem.Name = "StockToolStripMenuItem"
        Me.StockToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.StockToolStripMenuItem.Text = "Stock"
        '
        'PatientTestReportQuickToolStripMenuItem
        '
        Me.PatientTestReportQuickToolStripMenuItem.Name = "PatientTestReportQuickToolStripMenuItem"
        Me.PatientTestReportQuickToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PatientTestReportQuickToolStripMenuItem.Text = "Patient Test Report Quick"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(350, 150)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Open Test Booking Report"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(520, 150)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Open Test Report Entry"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(690, 150)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Open Test Name Edit"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(860, 150)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Open Widal Report"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'SettingToolStripMenuItem
        '
        Me.SettingToolStripMenuItem.Name = "SettingToolStripMenuItem"
        Me.SettingToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SettingToolStripMenuItem.Text = "Setting"
        '
        'NewItemToolStripMenuItem
        '
        Me.NewItemToolStripMenuItem.Name = "NewItemToolStripMenuItem"
        Me.NewItemToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.NewItemToolStripMenuItem.Text = "New Item"
        '
        'PackageSetupToolStripMenuItem
        '
        Me.PackageSetupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem12, Me.UpdateToolStripMenuItem7})
        Me.PackageSetupToolStripMenuItem.Name = "PackageSetupToolStripMenuItem"
        Me.PackageSetupToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PackageSetupToolStripMenuItem.Text = "Package Setup"
        '
        'NewToolStripMenuItem12
        '
        Me.NewToolStripMenuItem12.Name = "NewToolStripMenuItem12"
        Me.NewToolStripMenuItem12.Size = New System.Drawing.Size(180, 22)
        Me.NewToolStripMenuItem12.Text = "New"
        '
        'UpdateToolStripMenuItem7
        '
        Me.UpdateToolStripMenuItem7.Name = "UpdateToolStripMenuItem7"
        Me.UpdateToolStripMenuItem7.Size = New System.Drawing.Size(180, 22)
        Me.UpdateToolStripMenuItem7.Text = "Update"
        '
        'ErrorCheckToolStripMenuItem
        '
        Me.ErrorCheckToolStripMenuItem.Name = "ErrorCheckToolStripMenuItem"
        Me.ErrorCheckToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ErrorCheckToolStripMenuItem.Text = "Error Check"
        '
        'PictureBox7foradd
        '
        Me.PictureBox7foradd.Location = New System.Drawing.Point(10, 355)
        Me.PictureBox7foradd.Name = "PictureBox7foradd"
        Me.PictureBox7foradd.Size = New System.Drawing.Size(160, 120)
        Me.PictureBox7foradd.TabIndex = 6
        '
        'homepicadd1
        '
        Me.homepicadd1.Location = New System.Drawing.Point(10, 180)
        Me.homepicadd1.Name = "homepicadd1"
        Me.homepicadd1.Size = New System.Drawing.Size(160, 20)
        Me.homepicadd1.TabIndex = 7
        Me.homepicadd1.Text = ""
        '
        'GroupBox6gold
        '
        Me.GroupBox6gold.Location = New System.Drawing.Point(180, 355)
        Me.GroupBox6gold.Name = "GroupBox6gold"
        Me.GroupBox6gold.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox6gold.TabIndex = 8
        Me.GroupBox6gold.Text = ""
        '
        'GroupBox7silver
        '
        Me.GroupBox7silver.Location = New System.Drawing.Point(520, 355)
        Me.GroupBox7silver.Name = "GroupBox7silver"
        Me.GroupBox7silver.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox7silver.TabIndex = 9
        Me.GroupBox7silver.Text = ""
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(180, 180)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 10
        Me.Button5.Text = "Open Quick Lab Reporting"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(350, 180)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 11
        Me.Button6.Text = "Open Widal Report"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(520, 180)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 12
        Me.Button7.Text = "Open Test Booking Report"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReceiptVoucherReportToolStripMenuItem, Me.PatientLedzerToolStripMenuItem, Me.TestNameGroupListToolStripMenuItem, Me.DaiyReportToolStripMenuItem, Me.SampleBookingFindingReportToolStripMenuItem, Me.WorkToolStripMenuItem, Me.SaleToolStripMenuItem, Me.StockToolStripMenuItem, Me.PatientTestReportQuickToolStripMenuItem, Me.SettingToolStripMenuItem, Me.NewItemToolStripMenuItem, Me.PackageSetupToolStripMenuItem, Me.ErrorCheckToolStripMenuItem, Me.TransaToolStripMenuItem, Me.SoftwareSetupToolStripMenuItem, Me.DoctorNameToolStripMenuItem, Me.TestGroupToolStripMenuItem, Me.PatientTestReportToolStripMenuItem, Me.SampleUpdateDelToolStripMenuItem, Me.MultiTestReprintToolStripMenuItem, Me.WidalToolStripMenuItem, Me.TestBookingToolStripMenuItem, Me.ExitToolStripMenuItem, Me.ErrorToolStripMenuItem, Me.ReportColouArrowHLMarkToolStripMenuItem, Me.UserReportToolStripMenuItem, Me.PathoTestDublicateToolStripMenuItem, Me.DoctorAndTestWiseToolStripMenuItem, Me.SingleToolStripMenuItem, Me.PersonWiseAndTestWiseToolStripMenuItem, Me.BatchWiseToolStripMenuItem, Me.WhatsAppAtToolStripMenuItem, Me.HelpForWorkToolStripMenuItem, Me.MultiDeletingToolStripMenuItem, Me.TestMethodDeleteAllToolStripMenuItem, Me.RefreshToolStripMenuItem, Me.ReportUpdateToolStripMenuItem, Me.TestAscendingNoUpdateToolStripMenuItem, Me.UpdateToolStripMenuItem, Me.NewReporToolStripMenuItem, Me.SeriesNameToolStripMenuItem, Me.TestRemarksToolStripMenuItem, Me.AccountToolStripMenuItem, Me.PurchaseToolStripMenuItem, Me.PurchaseEstToolStripMenuItem, Me.TestFormulaSetupToolStripMenuItem, Me.ReceiptToolStripMenuItem, Me.VoucherToolStripMenuItem, Me.CommissionRateSetupDoctorTestLabToolStripMenuItem, Me.DirectTestReportToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1040, 24)
        Me.MenuStrip1.TabIndex = 13
        Me.MenuStrip1.Text = ""
        '
        'TransaToolStripMenuItem
        '
        Me.TransaToolStripMenuItem.Name = "TransaToolStripMenuItem"
        Me.TransaToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TransaToolStripMenuItem.Text = "Transa"
        '
        'SoftwareSetupToolStripMenuItem
        '
        Me.SoftwareSetupToolStripMenuItem.Name = "SoftwareSetupToolStripMenuItem"
        Me.SoftwareSetupToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SoftwareSetupToolStripMenuItem.Text = "Software Setup"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(10, 485)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.Text = ""
        '
        'DoctorNameToolStripMenuItem
        '
        Me.DoctorNameToolStripMenuItem.Name = "DoctorNameToolStripMenuItem"
        Me.DoctorNameToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DoctorNameToolStripMenuItem.Text = "Doctor Name"
        '
        'TestGroupToolStripMenuItem
        '
        Me.TestGroupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.UpdaToolStripMenuItem, Me.NewToolStripMenuItem1, Me.UpdaToolStripMenuItem1, Me.EwToolStripMenuItem})
        Me.TestGroupToolStripMenuItem.Name = "TestGroupToolStripMenuItem"
        Me.TestGroupToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TestGroupToolStripMenuItem.Text = "Test Group"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'UpdaToolStripMenuItem
        '
        Me.UpdaToolStripMenuItem.Name = "UpdaToolStripMenuItem"
        Me.UpdaToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.UpdaToolStripMenuItem.Text = "Upda"
        '
        'NewToolStripMenuItem1
        '
        Me.NewToolStripMenuItem1.Name = "NewToolStripMenuItem1"
        Me.NewToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.NewToolStripMenuItem1.Text = "New"
        '
        'UpdaToolStripMenuItem1
        '
        Me.UpdaToolStripMenuItem1.Name = "UpdaToolStripMenuItem1"
        Me.UpdaToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.UpdaToolStripMenuItem1.Text = "Upda"
        '
        'EwToolStripMenuItem
        '
        Me.EwToolStripMenuItem.Name = "EwToolStripMenuItem"
        Me.EwToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.EwToolStripMenuItem.Text = "Ew"
        '
        'PatientTestReportToolStripMenuItem
        '
        Me.PatientTestReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem2})
        Me.PatientTestReportToolStripMenuItem.Name = "PatientTestReportToolStripMenuItem"
        Me.PatientTestReportToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PatientTestReportToolStripMenuItem.Text = "Patient Test Report"
        '
        'NewToolStripMenuItem2
        '
        Me.NewToolStripMenuItem2.Name = "NewToolStripMenuItem2"
        Me.NewToolStripMenuItem2.Size = New System.Drawing.Size(180, 22)
        Me.NewToolStripMenuItem2.Text = "New"
        '
        'SampleUpdateDelToolStripMenuItem
        '
        Me.SampleUpdateDelToolStripMenuItem.Name = "SampleUpdateDelToolStripMenuItem"
        Me.SampleUpdateDelToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SampleUpdateDelToolStripMenuItem.Text = "Sample Update Del"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(350, 485)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox4.TabIndex = 15
        Me.GroupBox4.Text = ""
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(690, 485)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(160, 120)
        Me.PictureBox6.TabIndex = 16
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(860, 485)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(160, 120)
        Me.PictureBox2.TabIndex = 17
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(690, 180)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 20)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(860, 180)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 20)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 225)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 20)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = ""
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(10, 615)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(160, 120)
        Me.PictureBox3.TabIndex = 21
        '
        'MultiTestReprintToolStripMenuItem
        '
        Me.MultiTestReprintToolStripMenuItem.Name = "MultiTestReprintToolStripMenuItem"
        Me.MultiTestReprintToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.MultiTestReprintToolStripMenuItem.Text = "Multi Test Reprint"
        '
        'Labeldays
        '
        Me.Labeldays.Location = New System.Drawing.Point(180, 225)
        Me.Labeldays.Name = "Labeldays"
        Me.Labeldays.Size = New System.Drawing.Size(160, 20)
        Me.Labeldays.TabIndex = 22
        Me.Labeldays.Text = "Labeldays"
        '
        'Label4ip
        '
        Me.Label4ip.Location = New System.Drawing.Point(350, 225)
        Me.Label4ip.Name = "Label4ip"
        Me.Label4ip.Size = New System.Drawing.Size(160, 20)
        Me.Label4ip.TabIndex = 23
        Me.Label4ip.Text = ""
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(520, 225)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker2.TabIndex = 24
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(690, 225)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1.TabIndex = 25
        '
        'lbl21DATETIMEPIKER1today
        '
        Me.lbl21DATETIMEPIKER1today.AutoSize = True
        Me.lbl21DATETIMEPIKER1today.Location = New System.Drawing.Point(860, 211)
        Me.lbl21DATETIMEPIKER1today.Name = "lbl21DATETIMEPIKER1today"
        Me.lbl21DATETIMEPIKER1today.Text = "To Day"
        '
        'DATETIMEPIKER1today
        '
        Me.DATETIMEPIKER1today.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKER1today.Location = New System.Drawing.Point(860, 225)
        Me.DATETIMEPIKER1today.Name = "DATETIMEPIKER1today"
        Me.DATETIMEPIKER1today.Size = New System.Drawing.Size(160, 20)
        Me.DATETIMEPIKER1today.TabIndex = 26
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 270)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 20)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = ""
        '
        'lblpcnamepatho
        '
        Me.lblpcnamepatho.Location = New System.Drawing.Point(180, 270)
        Me.lblpcnamepatho.Name = "lblpcnamepatho"
        Me.lblpcnamepatho.Size = New System.Drawing.Size(160, 20)
        Me.lblpcnamepatho.TabIndex = 28
        Me.lblpcnamepatho.Text = ""
        '
        'WidalToolStripMenuItem
        '
        Me.WidalToolStripMenuItem.Name = "WidalToolStripMenuItem"
        Me.WidalToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.WidalToolStripMenuItem.Text = "Widal"
        '
        'TestBookingToolStripMenuItem
        '
        Me.TestBookingToolStripMenuItem.Name = "TestBookingToolStripMenuItem"
        Me.TestBookingToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TestBookingToolStripMenuItem.Text = "Test Booking"
        '
        'NewToolStripMenuItem3
        '
        Me.NewToolStripMenuItem3.Name = "NewToolStripMenuItem3"
        Me.NewToolStripMenuItem3.Size = New System.Drawing.Size(180, 22)
        Me.NewToolStripMenuItem3.Text = "New"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EntryToolStripMenuItem
        '
        Me.EntryToolStripMenuItem.Name = "EntryToolStripMenuItem"
        Me.EntryToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.EntryToolStripMenuItem.Text = "Entry"
        '
        'NewToolStripMenuItem4
        '
        Me.NewToolStripMenuItem4.Name = "NewToolStripMenuItem4"
        Me.NewToolStripMenuItem4.Size = New System.Drawing.Size(180, 22)
        Me.NewToolStripMenuItem4.Text = "New"
        '
        'UpdateToolStripMenuItem1
        '
        Me.UpdateToolStripMenuItem1.Name = "UpdateToolStripMenuItem1"
        Me.UpdateToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.UpdateToolStripMenuItem1.Text = "Update"
        '
        'lbltime
        '
        Me.lbltime.Location = New System.Drawing.Point(350, 270)
        Me.lbltime.Name = "lbltime"
        Me.lbltime.Size = New System.Drawing.Size(160, 20)
        Me.lbltime.TabIndex = 29
        Me.lbltime.Text = ""
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(520, 270)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 25)
        Me.Button8.TabIndex = 30
        Me.Button8.Text = "Open Test Name Edit"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(690, 270)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(160, 25)
        Me.Button9.TabIndex = 31
        Me.Button9.Text = "Open Test Report Entry"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'lbl21cmbversion
        '
        Me.lbl21cmbversion.AutoSize = True
        Me.lbl21cmbversion.Location = New System.Drawing.Point(860, 256)
        Me.lbl21cmbversion.Name = "lbl21cmbversion"
        Me.lbl21cmbversion.Text = "Version"
        '
        'cmbversion
        '
        Me.cmbversion.FormattingEnabled = True
        Me.cmbversion.Location = New System.Drawing.Point(860, 270)
        Me.cmbversion.Name = "cmbversion"
        Me.cmbversion.Size = New System.Drawing.Size(160, 21)
        Me.cmbversion.TabIndex = 32
        '
        'ErrorToolStripMenuItem
        '
        Me.ErrorToolStripMenuItem.Name = "ErrorToolStripMenuItem"
        Me.ErrorToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ErrorToolStripMenuItem.Text = "Error"
        '
        'ReportColouArrowHLMarkToolStripMenuItem
        '
        Me.ReportColouArrowHLMarkToolStripMenuItem.Name = "ReportColouArrowHLMarkToolStripMenuItem"
        Me.ReportColouArrowHLMarkToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ReportColouArrowHLMarkToolStripMenuItem.Text = "Report Colou Arrow HLMark"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(10, 315)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(160, 25)
        Me.Button10.TabIndex = 33
        Me.Button10.Text = "Open Quick Lab Reporting (New)"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'UserReportToolStripMenuItem
        '
        Me.UserReportToolStripMenuItem.Name = "UserReportToolStripMenuItem"
        Me.UserReportToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.UserReportToolStripMenuItem.Text = "User Report"
        '
        'PathoTestDublicateToolStripMenuItem
        '
        Me.PathoTestDublicateToolStripMenuItem.Name = "PathoTestDublicateToolStripMenuItem"
        Me.PathoTestDublicateToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PathoTestDublicateToolStripMenuItem.Text = "Patho Test Dublicate"
        '
        'DoctorAndTestWiseToolStripMenuItem
        '
        Me.DoctorAndTestWiseToolStripMenuItem.Name = "DoctorAndTestWiseToolStripMenuItem"
        Me.DoctorAndTestWiseToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DoctorAndTestWiseToolStripMenuItem.Text = "Doctor And Test Wise"
        '
        'SingleToolStripMenuItem
        '
        Me.SingleToolStripMenuItem.Name = "SingleToolStripMenuItem"
        Me.SingleToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SingleToolStripMenuItem.Text = "Single"
        '
        'PersonWiseAndTestWiseToolStripMenuItem
        '
        Me.PersonWiseAndTestWiseToolStripMenuItem.Name = "PersonWiseAndTestWiseToolStripMenuItem"
        Me.PersonWiseAndTestWiseToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PersonWiseAndTestWiseToolStripMenuItem.Text = "Person Wise And Test Wise"
        '
        'NewToolStripMenuItem13
        '
        Me.NewToolStripMenuItem13.Name = "NewToolStripMenuItem13"
        Me.NewToolStripMenuItem13.Size = New System.Drawing.Size(180, 22)
        Me.NewToolStripMenuItem13.Text = "New"
        '
        'UpdateToolStripMenuItem8
        '
        Me.UpdateToolStripMenuItem8.Name = "UpdateToolStripMenuItem8"
        Me.UpdateToolStripMenuItem8.Size = New System.Drawing.Size(180, 22)
        Me.UpdateToolStripMenuItem8.Text = "Update"
        '
        'BatchWiseToolStripMenuItem
        '
        Me.BatchWiseToolStripMenuItem.Name = "BatchWiseToolStripMenuItem"
        Me.BatchWiseToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.BatchWiseToolStripMenuItem.Text = "Batch Wise"
        '
        'WhatsAppAtToolStripMenuItem
        '
        Me.WhatsAppAtToolStripMenuItem.Name = "WhatsAppAtToolStripMenuItem"
        Me.WhatsAppAtToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.WhatsAppAtToolStripMenuItem.Text = "Whats App At"
        '
        'lbl21lblproviderdetails
        '
        Me.lbl21lblproviderdetails.AutoSize = True
        Me.lbl21lblproviderdetails.Location = New System.Drawing.Point(180, 301)
        Me.lbl21lblproviderdetails.Name = "lbl21lblproviderdetails"
        Me.lbl21lblproviderdetails.Text = "Lblproviderdetails"
        '
        'lblproviderdetails
        '
        Me.lblproviderdetails.Location = New System.Drawing.Point(180, 315)
        Me.lblproviderdetails.Name = "lblproviderdetails"
        Me.lblproviderdetails.Size = New System.Drawing.Size(160, 20)
        Me.lblproviderdetails.TabIndex = 34
        '
        'NewToolStripMenuItem9
        '
        Me.NewToolStripMenuItem9.Name = "NewToolStripMenuItem9"
        Me.NewToolStripMenuItem9.Size = New System.Drawing.Size(180, 22)
        Me.NewToolStripMenuItem9.Text = "New"
        '
        'HelpForWorkToolStripMenuItem
        '
        Me.HelpForWorkToolStripMenuItem.Name = "HelpForWorkToolStripMenuItem"
        Me.HelpForWorkToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.HelpForWorkToolStripMenuItem.Text = "Help For Work"
        '
        'MultiDeletingToolStripMenuItem
        '
        Me.MultiDeletingToolStripMenuItem.Name = "MultiDeletingToolStripMenuItem"
        Me.MultiDeletingToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.MultiDeletingToolStripMenuItem.Text = "Multi Deleting"
        '
        'lblwebsite
        '
        Me.lblwebsite.Location = New System.Drawing.Point(350, 315)
        Me.lblwebsite.Name = "lblwebsite"
        Me.lblwebsite.Size = New System.Drawing.Size(160, 20)
        Me.lblwebsite.TabIndex = 35
        Me.lblwebsite.Text = ""
        '
        'lbllabregno
        '
        Me.lbllabregno.Location = New System.Drawing.Point(520, 315)
        Me.lbllabregno.Name = "lbllabregno"
        Me.lbllabregno.Size = New System.Drawing.Size(160, 20)
        Me.lbllabregno.TabIndex = 36
        Me.lbllabregno.Text = ""
        '
        'TestMethodDeleteAllToolStripMenuItem
        '
        Me.TestMethodDeleteAllToolStripMenuItem.Name = "TestMethodDeleteAllToolStripMenuItem"
        Me.TestMethodDeleteAllToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TestMethodDeleteAllToolStripMenuItem.Text = "Test Method Delete All"
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        '
        'ReportUpdateToolStripMenuItem
        '
        Me.ReportUpdateToolStripMenuItem.Name = "ReportUpdateToolStripMenuItem"
        Me.ReportUpdateToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ReportUpdateToolStripMenuItem.Text = "Report Update"
        '
        'TestAscendingNoUpdateToolStripMenuItem
        '
        Me.TestAscendingNoUpdateToolStripMenuItem.Name = "TestAscendingNoUpdateToolStripMenuItem"
        Me.TestAscendingNoUpdateToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TestAscendingNoUpdateToolStripMenuItem.Text = "Test Ascending No Update"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.UpdateToolStripMenuItem.Text = "Update"
        '
        'NewReporToolStripMenuItem
        '
        Me.NewReporToolStripMenuItem.Name = "NewReporToolStripMenuItem"
        Me.NewReporToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.NewReporToolStripMenuItem.Text = "New Repor"
        '
        'SeriesNameToolStripMenuItem
        '
        Me.SeriesNameToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem5})
        Me.SeriesNameToolStripMenuItem.Name = "SeriesNameToolStripMenuItem"
        Me.SeriesNameToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SeriesNameToolStripMenuItem.Text = "Series Name"
        '
        'TestRemarksToolStripMenuItem
        '
        Me.TestRemarksToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem6})
        Me.TestRemarksToolStripMenuItem.Name = "TestRemarksToolStripMenuItem"
        Me.TestRemarksToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TestRemarksToolStripMenuItem.Text = "Test Remarks"
        '
        'AccountToolStripMenuItem
        '
        Me.AccountToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem11, Me.UpdateToolStripMenuItem6})
        Me.AccountToolStripMenuItem.Name = "AccountToolStripMenuItem"
        Me.AccountToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AccountToolStripMenuItem.Text = "Account"
        '
        'PurchaseToolStripMenuItem
        '
        Me.PurchaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem7, Me.UpdateToolStripMenuItem2})
        Me.PurchaseToolStripMenuItem.Name = "PurchaseToolStripMenuItem"
        Me.PurchaseToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PurchaseToolStripMenuItem.Text = "Purchase"
        '
        'PurchaseEstToolStripMenuItem
        '
        Me.PurchaseEstToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem8, Me.UpdateToolStripMenuItem3})
        Me.PurchaseEstToolStripMenuItem.Name = "PurchaseEstToolStripMenuItem"
        Me.PurchaseEstToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PurchaseEstToolStripMenuItem.Text = "Purchase Est"
        '
        'TestFormulaSetupToolStripMenuItem
        '
        Me.TestFormulaSetupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem3})
        Me.TestFormulaSetupToolStripMenuItem.Name = "TestFormulaSetupToolStripMenuItem"
        Me.TestFormulaSetupToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TestFormulaSetupToolStripMenuItem.Text = "Test Formula Setup"
        '
        'ReceiptToolStripMenuItem
        '
        Me.ReceiptToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EntryToolStripMenuItem})
        Me.ReceiptToolStripMenuItem.Name = "ReceiptToolStripMenuItem"
        Me.ReceiptToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ReceiptToolStripMenuItem.Text = "Receipt"
        '
        'VoucherToolStripMenuItem
        '
        Me.VoucherToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem4, Me.UpdateToolStripMenuItem1})
        Me.VoucherToolStripMenuItem.Name = "VoucherToolStripMenuItem"
        Me.VoucherToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.VoucherToolStripMenuItem.Text = "Voucher"
        '
        'CommissionRateSetupDoctorTestLabToolStripMenuItem
        '
        Me.CommissionRateSetupDoctorTestLabToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem13, Me.UpdateToolStripMenuItem8})
        Me.CommissionRateSetupDoctorTestLabToolStripMenuItem.Name = "CommissionRateSetupDoctorTestLabToolStripMenuItem"
        Me.CommissionRateSetupDoctorTestLabToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CommissionRateSetupDoctorTestLabToolStripMenuItem.Text = "Commission Rate Setup Doctor Test Lab"
        '
        'DirectTestReportToolStripMenuItem
        '
        Me.DirectTestReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem9})
        Me.DirectTestReportToolStripMenuItem.Name = "DirectTestReportToolStripMenuItem"
        Me.DirectTestReportToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DirectTestReportToolStripMenuItem.Text = "Direct Test Report"
        '
        'lanviniapathoerp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 745)
        Me.Controls.Add(Me.lbllabregno)
        Me.Controls.Add(Me.lblwebsite)
        Me.Controls.Add(Me.lblproviderdetails)
        Me.Controls.Add(Me.lbl21lblproviderdetails)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.cmbversion)
        Me.Controls.Add(Me.lbl21cmbversion)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.lbltime)
        Me.Controls.Add(Me.lblpcnamepatho)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DATETIMEPIKER1today)
        Me.Controls.Add(Me.lbl21DATETIMEPIKER1today)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label4ip)
        Me.Controls.Add(Me.Labeldays)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.GroupBox7silver)
        Me.Controls.Add(Me.GroupBox6gold)
        Me.Controls.Add(Me.homepicadd1)
        Me.Controls.Add(Me.PictureBox7foradd)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.lblusernamepatho)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "lanviniapathoerp"
        Me.Text = "lanviniapathoerp"
        Me.GroupBox6gold.ResumeLayout(False)
        Me.GroupBox7silver.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.PictureBox7foradd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21DATETIMEPIKER1today As System.Windows.Forms.Label
    Friend WithEvents lbl21cmbversion As System.Windows.Forms.Label
    Friend WithEvents lbl21lblproviderdetails As System.Windows.Forms.Label

    Friend WithEvents ReportUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestAscendingNoUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewReporToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
