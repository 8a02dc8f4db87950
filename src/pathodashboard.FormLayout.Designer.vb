Partial Class pathodashboard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.EnglishToHindiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TestNameFixedListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmbtestname = New System.Windows.Forms.ComboBox()
        Me.lbl21cmbtestname = New System.Windows.Forms.Label()
        Me.DataGridView2testname = New System.Windows.Forms.DataGridView()
        Me.DataGridView1testgroup = New System.Windows.Forms.DataGridView()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.PatinetDuesAmtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PendingTestReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.MultiReportPrint1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CollectSampleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PersonNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lblpath = New System.Windows.Forms.Label()
        Me.PrintAndEntryReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XRayReportPrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.WidalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SampleReportAllDateWiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdaeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SampleErrorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DoctorTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DoctorNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagosisNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SampleReceiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestReportEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestListToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DoctorNameToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegistrationToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiveSampleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestReportNameWiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommissionReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DayBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BarcodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Labeldays = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4ip = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DATETIMEPIKER1today = New System.Windows.Forms.DateTimePicker()
        Me.lbl21DATETIMEPIKER1today = New System.Windows.Forms.Label()
        Me.Labeladd2 = New System.Windows.Forms.Label()
        Me.Labeladd1 = New System.Windows.Forms.Label()
        Me.Labelcompany = New System.Windows.Forms.Label()
        Me.DailyCollectionExpensesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegistrationReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.lbl21ComboBox1 = New System.Windows.Forms.Label()
        Me.ReceiptsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VoucherExpensesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PatientWiseTestReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Column1 = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SettingOptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PatientRegistrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DataGridView2testname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1testgroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(10, 145)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 25)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "Open Patient-wise Tests"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(180, 145)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 25)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Open Test Report Entry"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'EnglishToHindiToolStripMenuItem
        '
        Me.EnglishToHindiToolStripMenuItem.Name = "EnglishToHindiToolStripMenuItem"
        Me.EnglishToHindiToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.EnglishToHindiToolStripMenuItem.Text = "English To Hindi"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 145)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 25)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Open Sample Entry Old"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(520, 145)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(160, 20)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = ""
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(690, 145)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 25)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Print"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TestNameFixedListToolStripMenuItem
        '
        Me.TestNameFixedListToolStripMenuItem.Name = "TestNameFixedListToolStripMenuItem"
        Me.TestNameFixedListToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TestNameFixedListToolStripMenuItem.Text = "Test Name Fixed List"
        '
        'lbl21cmbtestname
        '
        Me.lbl21cmbtestname.AutoSize = True
        Me.lbl21cmbtestname.Location = New System.Drawing.Point(860, 131)
        Me.lbl21cmbtestname.Name = "lbl21cmbtestname"
        Me.lbl21cmbtestname.Text = "Testname"
        '
        'cmbtestname
        '
        Me.cmbtestname.FormattingEnabled = True
        Me.cmbtestname.Location = New System.Drawing.Point(860, 145)
        Me.cmbtestname.Name = "cmbtestname"
        Me.cmbtestname.Size = New System.Drawing.Size(160, 21)
        Me.cmbtestname.TabIndex = 5
        '
        'DataGridView2testname
        '
        Me.DataGridView2testname.AllowUserToAddRows = False
        Me.DataGridView2testname.ColumnCount = 3
        Me.DataGridView2testname.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2testname.Location = New System.Drawing.Point(10, 320)
        Me.DataGridView2testname.Name = "DataGridView2testname"
        Me.DataGridView2testname.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView2testname.TabIndex = 6
        '
        'DataGridView1testgroup
        '
        Me.DataGridView1testgroup.AllowUserToAddRows = False
        Me.DataGridView1testgroup.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1testgroup.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.DataGridViewTextBoxColumn1, Me.Column2, Me.Column3})
        Me.DataGridView1testgroup.Location = New System.Drawing.Point(520, 320)
        Me.DataGridView1testgroup.Name = "DataGridView1testgroup"
        Me.DataGridView1testgroup.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1testgroup.TabIndex = 7
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(10, 510)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.Text = ""
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(10, 175)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 25)
        Me.Button6.TabIndex = 9
        Me.Button6.Text = "Open Test Report Entry"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(180, 175)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(160, 25)
        Me.Button5.TabIndex = 10
        Me.Button5.Text = "Open Widal Report"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(350, 175)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 25)
        Me.Button7.TabIndex = 11
        Me.Button7.Text = "Open Patient Dues"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'PatinetDuesAmtToolStripMenuItem
        '
        Me.PatinetDuesAmtToolStripMenuItem.Name = "PatinetDuesAmtToolStripMenuItem"
        Me.PatinetDuesAmtToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PatinetDuesAmtToolStripMenuItem.Text = "Patinet Dues Amt"
        '
        'PendingTestReportToolStripMenuItem
        '
        Me.PendingTestReportToolStripMenuItem.Name = "PendingTestReportToolStripMenuItem"
        Me.PendingTestReportToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PendingTestReportToolStripMenuItem.Text = "Pending Test Report"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(520, 175)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 25)
        Me.Button8.TabIndex = 12
        Me.Button8.Text = "Backup"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'MultiReportPrint1ToolStripMenuItem
        '
        Me.MultiReportPrint1ToolStripMenuItem.Name = "MultiReportPrint1ToolStripMenuItem"
        Me.MultiReportPrint1ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.MultiReportPrint1ToolStripMenuItem.Text = "Multi Report Print1"
        '
        'CollectSampleToolStripMenuItem
        '
        Me.CollectSampleToolStripMenuItem.Name = "CollectSampleToolStripMenuItem"
        Me.CollectSampleToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CollectSampleToolStripMenuItem.Text = "Collect Sample"
        '
        'PersonNameToolStripMenuItem
        '
        Me.PersonNameToolStripMenuItem.Name = "PersonNameToolStripMenuItem"
        Me.PersonNameToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PersonNameToolStripMenuItem.Text = "Person Name"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(690, 175)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.TextBox1.TabIndex = 13
        '
        'lblpath
        '
        Me.lblpath.Location = New System.Drawing.Point(860, 175)
        Me.lblpath.Name = "lblpath"
        Me.lblpath.Size = New System.Drawing.Size(160, 20)
        Me.lblpath.TabIndex = 14
        Me.lblpath.Text = ""
        '
        'PrintAndEntryReportToolStripMenuItem
        '
        Me.PrintAndEntryReportToolStripMenuItem.Name = "PrintAndEntryReportToolStripMenuItem"
        Me.PrintAndEntryReportToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PrintAndEntryReportToolStripMenuItem.Text = "Print And Entry Report"
        '
        'XRayReportPrintToolStripMenuItem
        '
        Me.XRayReportPrintToolStripMenuItem.Name = "XRayReportPrintToolStripMenuItem"
        Me.XRayReportPrintToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.XRayReportPrintToolStripMenuItem.Text = "XRay Report Print"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 205)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 20)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = ""
        '
        'WidalToolStripMenuItem
        '
        Me.WidalToolStripMenuItem.Name = "WidalToolStripMenuItem"
        Me.WidalToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.WidalToolStripMenuItem.Text = "Widal"
        '
        'SampleReportAllDateWiseToolStripMenuItem
        '
        Me.SampleReportAllDateWiseToolStripMenuItem.Name = "SampleReportAllDateWiseToolStripMenuItem"
        Me.SampleReportAllDateWiseToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SampleReportAllDateWiseToolStripMenuItem.Text = "Sample Report All Date Wise"
        '
        'UpdaeToolStripMenuItem
        '
        Me.UpdaeToolStripMenuItem.Name = "UpdaeToolStripMenuItem"
        Me.UpdaeToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.UpdaeToolStripMenuItem.Text = "Updae"
        '
        'CkToolStripMenuItem
        '
        Me.CkToolStripMenuItem.Name = "CkToolStripMenuItem"
        Me.CkToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CkToolStripMenuItem.Text = "Ck"
        '
        'SampleErrorToolStripMenuItem
        '
        Me.SampleErrorToolStripMenuItem.Name = "SampleErrorToolStripMenuItem"
        Me.SampleErrorToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SampleErrorToolStripMenuItem.Text = "Sample Error"
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(350, 510)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(330, 90)
        Me.GroupBox5.TabIndex = 16
        Me.GroupBox5.Text = ""
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglishToHindiToolStripMenuItem, Me.TestNameFixedListToolStripMenuItem, Me.PatinetDuesAmtToolStripMenuItem, Me.PendingTestReportToolStripMenuItem, Me.MultiReportPrint1ToolStripMenuItem, Me.CollectSampleToolStripMenuItem, Me.PersonNameToolStripMenuItem, Me.PrintAndEntryReportToolStripMenuItem, Me.XRayReportPrintToolStripMenuItem, Me.WidalToolStripMenuItem, Me.SampleReportAllDateWiseToolStripMenuItem, Me.UpdaeToolStripMenuItem, Me.CkToolStripMenuItem, Me.SampleErrorToolStripMenuItem, Me.DoctorTypeToolStripMenuItem, Me.DoctorNameToolStripMenuItem, Me.AccountToolStripMenuItem, Me.TestNameToolStripMenuItem, Me.DiagosisNameToolStripMenuItem, Me.SampleReceiveToolStripMenuItem, Me.TestReportEntryToolStripMenuItem, Me.CloseProgramToolStripMenuItem, Me.TestListToolStripMenuItem1, Me.DoctorNameToolStripMenuItem2, Me.RegistrationToolStripMenuItem3, Me.ReceiveSampleToolStripMenuItem, Me.TestReportToolStripMenuItem, Me.TestReportNameWiseToolStripMenuItem, Me.CommissionReportToolStripMenuItem1, Me.DayBookToolStripMenuItem, Me.SettingToolStripMenuItem1, Me.BarcodeToolStripMenuItem, Me.DailyCollectionExpensesToolStripMenuItem, Me.RegistrationReportToolStripMenuItem, Me.ReceiptsToolStripMenuItem, Me.VoucherExpensesToolStripMenuItem, Me.PatientWiseTestReportToolStripMenuItem, Me.NewToolStripMenuItem1, Me.UpdateToolStripMenuItem, Me.SettingOptionToolStripMenuItem, Me.PatientRegistrationToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1040, 24)
        Me.MenuStrip1.TabIndex = 17
        Me.MenuStrip1.Text = ""
        '
        'DoctorTypeToolStripMenuItem
        '
        Me.DoctorTypeToolStripMenuItem.Name = "DoctorTypeToolStripMenuItem"
        Me.DoctorTypeToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DoctorTypeToolStripMenuItem.Text = "Doctor Type"
        '
        'DoctorNameToolStripMenuItem
        '
        Me.DoctorNameToolStripMenuItem.Name = "DoctorNameToolStripMenuItem"
        Me.DoctorNameToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DoctorNameToolStripMenuItem.Text = "Doctor Name"
        '
        'AccountToolStripMenuItem
        '
        Me.AccountToolStripMenuItem.Name = "AccountToolStripMenuItem"
        Me.AccountToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AccountToolStripMenuItem.Text = "Account"
        '
        'TestNameToolStripMenuItem
        '
        Me.TestNameToolStripMenuItem.Name = "TestNameToolStripMenuItem"
        Me.TestNameToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TestNameToolStripMenuItem.Text = "Test Name"
        '
        'DiagosisNameToolStripMenuItem
        '
        Me.DiagosisNameToolStripMenuItem.Name = "DiagosisNameToolStripMenuItem"
        Me.DiagosisNameToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DiagosisNameToolStripMenuItem.Text = "Diagosis Name"
        '
        'SampleReceiveToolStripMenuItem
        '
        Me.SampleReceiveToolStripMenuItem.Name = "SampleReceiveToolStripMenuItem"
        Me.SampleReceiveToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SampleReceiveToolStripMenuItem.Text = "Sample Receive"
        '
        'TestReportEntryToolStripMenuItem
        '
        Me.TestReportEntryToolStripMenuItem.Name = "TestReportEntryToolStripMenuItem"
        Me.TestReportEntryToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TestReportEntryToolStripMenuItem.Text = "Test Report Entry"
        '
        'CloseProgramToolStripMenuItem
        '
        Me.CloseProgramToolStripMenuItem.Name = "CloseProgramToolStripMenuItem"
        Me.CloseProgramToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CloseProgramToolStripMenuItem.Text = "Close Program"
        '
        'TestListToolStripMenuItem1
        '
        Me.TestListToolStripMenuItem1.Name = "TestListToolStripMenuItem1"
        Me.TestListToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.TestListToolStripMenuItem1.Text = "Test List"
        '
        'DoctorNameToolStripMenuItem2
        '
        Me.DoctorNameToolStripMenuItem2.Name = "DoctorNameToolStripMenuItem2"
        Me.DoctorNameToolStripMenuItem2.Size = New System.Drawing.Size(180, 22)
        Me.DoctorNameToolStripMenuItem2.Text = "Doctor Name"
        '
        'RegistrationToolStripMenuItem3
        '
        Me.RegistrationToolStripMenuItem3.Name = "RegistrationToolStripMenuItem3"
        Me.RegistrationToolStripMenuItem3.Size = New System.Drawing.Size(180, 22)
        Me.RegistrationToolStripMenuItem3.Text = "Registration"
        '
        'ReceiveSampleToolStripMenuItem
        '
        Me.ReceiveSampleToolStripMenuItem.Name = "ReceiveSampleToolStripMenuItem"
        Me.ReceiveSampleToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ReceiveSampleToolStripMenuItem.Text = "Receive Sample"
        '
        'TestReportToolStripMenuItem
        '
        Me.TestReportToolStripMenuItem.Name = "TestReportToolStripMenuItem"
        Me.TestReportToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TestReportToolStripMenuItem.Text = "Test Report"
        '
        'TestReportNameWiseToolStripMenuItem
        '
        Me.TestReportNameWiseToolStripMenuItem.Name = "TestReportNameWiseToolStripMenuItem"
        Me.TestReportNameWiseToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TestReportNameWiseToolStripMenuItem.Text = "Test Report Name Wise"
        '
        'CommissionReportToolStripMenuItem1
        '
        Me.CommissionReportToolStripMenuItem1.Name = "CommissionReportToolStripMenuItem1"
        Me.CommissionReportToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.CommissionReportToolStripMenuItem1.Text = "Commission Report"
        '
        'DayBookToolStripMenuItem
        '
        Me.DayBookToolStripMenuItem.Name = "DayBookToolStripMenuItem"
        Me.DayBookToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DayBookToolStripMenuItem.Text = "Day Book"
        '
        'SettingToolStripMenuItem1
        '
        Me.SettingToolStripMenuItem1.Name = "SettingToolStripMenuItem1"
        Me.SettingToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.SettingToolStripMenuItem1.Text = "Setting"
        '
        'BarcodeToolStripMenuItem
        '
        Me.BarcodeToolStripMenuItem.Name = "BarcodeToolStripMenuItem"
        Me.BarcodeToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.BarcodeToolStripMenuItem.Text = "Barcode"
        '
        'Labeldays
        '
        Me.Labeldays.Location = New System.Drawing.Point(180, 205)
        Me.Labeldays.Name = "Labeldays"
        Me.Labeldays.Size = New System.Drawing.Size(160, 20)
        Me.Labeldays.TabIndex = 18
        Me.Labeldays.Text = "Labeldays"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(350, 205)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(160, 20)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = ""
        '
        'Label4ip
        '
        Me.Label4ip.Location = New System.Drawing.Point(520, 205)
        Me.Label4ip.Name = "Label4ip"
        Me.Label4ip.Size = New System.Drawing.Size(160, 20)
        Me.Label4ip.TabIndex = 20
        Me.Label4ip.Text = ""
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(690, 205)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker2.TabIndex = 21
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(860, 205)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker1.TabIndex = 22
        '
        'lbl21DATETIMEPIKER1today
        '
        Me.lbl21DATETIMEPIKER1today.AutoSize = True
        Me.lbl21DATETIMEPIKER1today.Location = New System.Drawing.Point(10, 236)
        Me.lbl21DATETIMEPIKER1today.Name = "lbl21DATETIMEPIKER1today"
        Me.lbl21DATETIMEPIKER1today.Text = "To Day"
        '
        'DATETIMEPIKER1today
        '
        Me.DATETIMEPIKER1today.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATETIMEPIKER1today.Location = New System.Drawing.Point(10, 250)
        Me.DATETIMEPIKER1today.Name = "DATETIMEPIKER1today"
        Me.DATETIMEPIKER1today.Size = New System.Drawing.Size(160, 20)
        Me.DATETIMEPIKER1today.TabIndex = 23
        '
        'Labeladd2
        '
        Me.Labeladd2.Location = New System.Drawing.Point(180, 250)
        Me.Labeladd2.Name = "Labeladd2"
        Me.Labeladd2.Size = New System.Drawing.Size(160, 20)
        Me.Labeladd2.TabIndex = 24
        Me.Labeladd2.Text = ""
        '
        'Labeladd1
        '
        Me.Labeladd1.Location = New System.Drawing.Point(350, 250)
        Me.Labeladd1.Name = "Labeladd1"
        Me.Labeladd1.Size = New System.Drawing.Size(160, 20)
        Me.Labeladd1.TabIndex = 25
        Me.Labeladd1.Text = ""
        '
        'Labelcompany
        '
        Me.Labelcompany.Location = New System.Drawing.Point(520, 250)
        Me.Labelcompany.Name = "Labelcompany"
        Me.Labelcompany.Size = New System.Drawing.Size(160, 20)
        Me.Labelcompany.TabIndex = 26
        Me.Labelcompany.Text = ""
        '
        'DailyCollectionExpensesToolStripMenuItem
        '
        Me.DailyCollectionExpensesToolStripMenuItem.Name = "DailyCollectionExpensesToolStripMenuItem"
        Me.DailyCollectionExpensesToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DailyCollectionExpensesToolStripMenuItem.Text = "Daily Collection Expenses"
        '
        'RegistrationReportToolStripMenuItem
        '
        Me.RegistrationReportToolStripMenuItem.Name = "RegistrationReportToolStripMenuItem"
        Me.RegistrationReportToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.RegistrationReportToolStripMenuItem.Text = "Registration Report"
        '
        'lbl21ComboBox1
        '
        Me.lbl21ComboBox1.AutoSize = True
        Me.lbl21ComboBox1.Location = New System.Drawing.Point(690, 236)
        Me.lbl21ComboBox1.Name = "lbl21ComboBox1"
        Me.lbl21ComboBox1.Text = "Testname"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(690, 250)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 27
        '
        'ReceiptsToolStripMenuItem
        '
        Me.ReceiptsToolStripMenuItem.Name = "ReceiptsToolStripMenuItem"
        Me.ReceiptsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ReceiptsToolStripMenuItem.Text = "Receipts"
        '
        'VoucherExpensesToolStripMenuItem
        '
        Me.VoucherExpensesToolStripMenuItem.Name = "VoucherExpensesToolStripMenuItem"
        Me.VoucherExpensesToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.VoucherExpensesToolStripMenuItem.Text = "Voucher Expenses"
        '
        'PatientWiseTestReportToolStripMenuItem
        '
        Me.PatientWiseTestReportToolStripMenuItem.Name = "PatientWiseTestReportToolStripMenuItem"
        Me.PatientWiseTestReportToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PatientWiseTestReportToolStripMenuItem.Text = "Patient Wise Test Report"
        '
        'NewToolStripMenuItem1
        '
        Me.NewToolStripMenuItem1.Name = "NewToolStripMenuItem1"
        Me.NewToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.NewToolStripMenuItem1.Text = "New"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.UpdateToolStripMenuItem.Text = "Update"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(860, 250)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(160, 25)
        Me.Button9.TabIndex = 28
        Me.Button9.Text = "Open Sample Receive Report"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        '
        'SettingOptionToolStripMenuItem
        '
        Me.SettingOptionToolStripMenuItem.Name = "SettingOptionToolStripMenuItem"
        Me.SettingOptionToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SettingOptionToolStripMenuItem.Text = "Setting Option"
        '
        'PatientRegistrationToolStripMenuItem
        '
        Me.PatientRegistrationToolStripMenuItem.Name = "PatientRegistrationToolStripMenuItem"
        Me.PatientRegistrationToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PatientRegistrationToolStripMenuItem.Text = "Patient Registration"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(10, 610)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(500, 180)
        Me.DataGridView1.TabIndex = 29
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(10, 280)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox2.TabIndex = 30
        Me.ComboBox2.Visible = False
        '
        'pathodashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1040, 800)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.lbl21ComboBox1)
        Me.Controls.Add(Me.Labelcompany)
        Me.Controls.Add(Me.Labeladd1)
        Me.Controls.Add(Me.Labeladd2)
        Me.Controls.Add(Me.DATETIMEPIKER1today)
        Me.Controls.Add(Me.lbl21DATETIMEPIKER1today)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label4ip)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Labeldays)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblpath)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.DataGridView1testgroup)
        Me.Controls.Add(Me.DataGridView2testname)
        Me.Controls.Add(Me.cmbtestname)
        Me.Controls.Add(Me.lbl21cmbtestname)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "pathodashboard"
        Me.Text = "pathodashboard"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        CType(Me.DataGridView2testname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1testgroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbl21cmbtestname As System.Windows.Forms.Label
    Friend WithEvents lbl21DATETIMEPIKER1today As System.Windows.Forms.Label
    Friend WithEvents lbl21ComboBox1 As System.Windows.Forms.Label

    Friend WithEvents SettingOptionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatientRegistrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
End Class
