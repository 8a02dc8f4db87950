Partial Class greenvegetablework
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(greenvegetablework))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpeningStockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EntryToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtherNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PartyNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompanyNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateDeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GExpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefultAccountNameForLedgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AreaNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CarryNameUnitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaleUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BijakBillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BijakEditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuatationBillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuatationBillEditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaleReturnCnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaleReturnCnEditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EntryToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VoucherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EntryToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.JournalEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditDeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LedgerAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DayBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllLedgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountNameWiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupWiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiniStatmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaleReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockStatemtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockStatmentShortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaleReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaleReportSupplierItemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockRefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErrorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DublicateSaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteSnoSaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteSnoPurGreenVegToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaleBillAccountUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btndel = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.lbljournaldrtotal = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbljournalcrtotal = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lblexpensesnoof = New System.Windows.Forms.Label()
        Me.lblexptotal = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lblincomenoof = New System.Windows.Forms.Label()
        Me.lblincometotal = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.txtreporttype = New System.Windows.Forms.ComboBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txttotaldebit = New System.Windows.Forms.TextBox()
        Me.txttotalcredit = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblbijaknoof = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblpurchasenoof = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblsalenoof = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblusername = New System.Windows.Forms.Label()
        Me.Labelcompany = New System.Windows.Forms.Label()
        Me.Labelmobileno = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Labeldlno = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Labelstate = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Labelgstno = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Labeladdress1 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.lblaccounttype = New System.Windows.Forms.Label()
        Me.lblpathname = New System.Windows.Forms.Label()
        Me.txtdays = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2end = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1start = New System.Windows.Forms.DateTimePicker()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtpcname = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtusername = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtidno = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtdataname = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MasterToolStripMenuItem, Me.InvoiceToolStripMenuItem, Me.ReceiptToolStripMenuItem, Me.VoucherToolStripMenuItem, Me.JournalEntryToolStripMenuItem, Me.LedgerAccountToolStripMenuItem, Me.StockRefreshToolStripMenuItem, Me.SettingToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(9, 3, 0, 3)
        Me.MenuStrip1.Size = New System.Drawing.Size(1329, 31)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MasterToolStripMenuItem
        '
        Me.MasterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemNameToolStripMenuItem, Me.OpeningStockToolStripMenuItem, Me.AccountNameToolStripMenuItem, Me.AreaNameToolStripMenuItem, Me.CarryNameUnitToolStripMenuItem})
        Me.MasterToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.MasterToolStripMenuItem.Name = "MasterToolStripMenuItem"
        Me.MasterToolStripMenuItem.Size = New System.Drawing.Size(74, 25)
        Me.MasterToolStripMenuItem.Text = "Master"
        '
        'ItemNameToolStripMenuItem
        '
        Me.ItemNameToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EntryToolStripMenuItem, Me.UpdateToolStripMenuItem})
        Me.ItemNameToolStripMenuItem.Name = "ItemNameToolStripMenuItem"
        Me.ItemNameToolStripMenuItem.Size = New System.Drawing.Size(211, 26)
        Me.ItemNameToolStripMenuItem.Text = "Item Name"
        '
        'EntryToolStripMenuItem
        '
        Me.EntryToolStripMenuItem.Name = "EntryToolStripMenuItem"
        Me.EntryToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.EntryToolStripMenuItem.Size = New System.Drawing.Size(182, 26)
        Me.EntryToolStripMenuItem.Text = "Entry"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(182, 26)
        Me.UpdateToolStripMenuItem.Text = "Edit / Delete"
        '
        'OpeningStockToolStripMenuItem
        '
        Me.OpeningStockToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EntryToolStripMenuItem3, Me.UpdateToolStripMenuItem3})
        Me.OpeningStockToolStripMenuItem.Name = "OpeningStockToolStripMenuItem"
        Me.OpeningStockToolStripMenuItem.Size = New System.Drawing.Size(211, 26)
        Me.OpeningStockToolStripMenuItem.Text = "Opening Stock"
        '
        'EntryToolStripMenuItem3
        '
        Me.EntryToolStripMenuItem3.Name = "EntryToolStripMenuItem3"
        Me.EntryToolStripMenuItem3.Size = New System.Drawing.Size(175, 26)
        Me.EntryToolStripMenuItem3.Text = "Entry"
        '
        'UpdateToolStripMenuItem3
        '
        Me.UpdateToolStripMenuItem3.Name = "UpdateToolStripMenuItem3"
        Me.UpdateToolStripMenuItem3.Size = New System.Drawing.Size(175, 26)
        Me.UpdateToolStripMenuItem3.Text = "Edit / Delete"
        '
        'AccountNameToolStripMenuItem
        '
        Me.AccountNameToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OtherNameToolStripMenuItem, Me.PartyNameToolStripMenuItem, Me.CompanyNameToolStripMenuItem, Me.BankNameToolStripMenuItem, Me.UpdateDeleteToolStripMenuItem, Me.GExpToolStripMenuItem, Me.LabourToolStripMenuItem, Me.DefultAccountNameForLedgerToolStripMenuItem})
        Me.AccountNameToolStripMenuItem.Name = "AccountNameToolStripMenuItem"
        Me.AccountNameToolStripMenuItem.Size = New System.Drawing.Size(211, 26)
        Me.AccountNameToolStripMenuItem.Text = "Account Name"
        '
        'OtherNameToolStripMenuItem
        '
        Me.OtherNameToolStripMenuItem.Name = "OtherNameToolStripMenuItem"
        Me.OtherNameToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.OtherNameToolStripMenuItem.Size = New System.Drawing.Size(326, 26)
        Me.OtherNameToolStripMenuItem.Text = "New Ledger Create"
        '
        'PartyNameToolStripMenuItem
        '
        Me.PartyNameToolStripMenuItem.Name = "PartyNameToolStripMenuItem"
        Me.PartyNameToolStripMenuItem.Size = New System.Drawing.Size(326, 26)
        Me.PartyNameToolStripMenuItem.Text = "Party Name"
        '
        'CompanyNameToolStripMenuItem
        '
        Me.CompanyNameToolStripMenuItem.Name = "CompanyNameToolStripMenuItem"
        Me.CompanyNameToolStripMenuItem.Size = New System.Drawing.Size(326, 26)
        Me.CompanyNameToolStripMenuItem.Text = "Company Name"
        '
        'BankNameToolStripMenuItem
        '
        Me.BankNameToolStripMenuItem.Name = "BankNameToolStripMenuItem"
        Me.BankNameToolStripMenuItem.Size = New System.Drawing.Size(326, 26)
        Me.BankNameToolStripMenuItem.Text = "Bank Name"
        '
        'UpdateDeleteToolStripMenuItem
        '
        Me.UpdateDeleteToolStripMenuItem.Name = "UpdateDeleteToolStripMenuItem"
        Me.UpdateDeleteToolStripMenuItem.Size = New System.Drawing.Size(326, 26)
        Me.UpdateDeleteToolStripMenuItem.Text = "Edit / Delete"
        '
        'GExpToolStripMenuItem
        '
        Me.GExpToolStripMenuItem.Name = "GExpToolStripMenuItem"
        Me.GExpToolStripMenuItem.Size = New System.Drawing.Size(326, 26)
        Me.GExpToolStripMenuItem.Text = "Add Sale -  G.Exp"
        '
        'LabourToolStripMenuItem
        '
        Me.LabourToolStripMenuItem.Name = "LabourToolStripMenuItem"
        Me.LabourToolStripMenuItem.Size = New System.Drawing.Size(326, 26)
        Me.LabourToolStripMenuItem.Text = "Add Sale - Labour"
        '
        'DefultAccountNameForLedgerToolStripMenuItem
        '
        Me.DefultAccountNameForLedgerToolStripMenuItem.Name = "DefultAccountNameForLedgerToolStripMenuItem"
        Me.DefultAccountNameForLedgerToolStripMenuItem.Size = New System.Drawing.Size(326, 26)
        Me.DefultAccountNameForLedgerToolStripMenuItem.Text = "Defult Account name For Ledger"
        '
        'AreaNameToolStripMenuItem
        '
        Me.AreaNameToolStripMenuItem.Name = "AreaNameToolStripMenuItem"
        Me.AreaNameToolStripMenuItem.Size = New System.Drawing.Size(211, 26)
        Me.AreaNameToolStripMenuItem.Text = "Area Name"
        '
        'CarryNameUnitToolStripMenuItem
        '
        Me.CarryNameUnitToolStripMenuItem.Name = "CarryNameUnitToolStripMenuItem"
        Me.CarryNameUnitToolStripMenuItem.Size = New System.Drawing.Size(211, 26)
        Me.CarryNameUnitToolStripMenuItem.Text = "Carry Name/Unit"
        '
        'InvoiceToolStripMenuItem
        '
        Me.InvoiceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PurchaseToolStripMenuItem, Me.PurchaseUpdateToolStripMenuItem, Me.SaleToolStripMenuItem, Me.SaleUpdateToolStripMenuItem, Me.BijakBillToolStripMenuItem, Me.BijakEditToolStripMenuItem, Me.QuatationBillToolStripMenuItem, Me.QuatationBillEditToolStripMenuItem, Me.SaleReturnCnToolStripMenuItem, Me.SaleReturnCnEditToolStripMenuItem})
        Me.InvoiceToolStripMenuItem.Name = "InvoiceToolStripMenuItem"
        Me.InvoiceToolStripMenuItem.Size = New System.Drawing.Size(108, 25)
        Me.InvoiceToolStripMenuItem.Text = "Invoice ..........."
        '
        'PurchaseToolStripMenuItem
        '
        Me.PurchaseToolStripMenuItem.Name = "PurchaseToolStripMenuItem"
        Me.PurchaseToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PurchaseToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.PurchaseToolStripMenuItem.Text = "Purchase Bill"
        '
        'PurchaseUpdateToolStripMenuItem
        '
        Me.PurchaseUpdateToolStripMenuItem.Name = "PurchaseUpdateToolStripMenuItem"
        Me.PurchaseUpdateToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.PurchaseUpdateToolStripMenuItem.Text = "Purchase Bill Edit"
        '
        'SaleToolStripMenuItem
        '
        Me.SaleToolStripMenuItem.Name = "SaleToolStripMenuItem"
        Me.SaleToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaleToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.SaleToolStripMenuItem.Text = "Sales Bill"
        '
        'SaleUpdateToolStripMenuItem
        '
        Me.SaleUpdateToolStripMenuItem.Name = "SaleUpdateToolStripMenuItem"
        Me.SaleUpdateToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.SaleUpdateToolStripMenuItem.Text = "Sales Edit"
        '
        'BijakBillToolStripMenuItem
        '
        Me.BijakBillToolStripMenuItem.Name = "BijakBillToolStripMenuItem"
        Me.BijakBillToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.BijakBillToolStripMenuItem.Text = "Bijak Bill"
        '
        'BijakEditToolStripMenuItem
        '
        Me.BijakEditToolStripMenuItem.Name = "BijakEditToolStripMenuItem"
        Me.BijakEditToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.BijakEditToolStripMenuItem.Text = "Bijak Bill Edit"
        '
        'QuatationBillToolStripMenuItem
        '
        Me.QuatationBillToolStripMenuItem.Name = "QuatationBillToolStripMenuItem"
        Me.QuatationBillToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.QuatationBillToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.QuatationBillToolStripMenuItem.Text = "Quatation Bill"
        '
        'QuatationBillEditToolStripMenuItem
        '
        Me.QuatationBillEditToolStripMenuItem.Name = "QuatationBillEditToolStripMenuItem"
        Me.QuatationBillEditToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.QuatationBillEditToolStripMenuItem.Text = "Quatation Bill Edit"
        '
        'SaleReturnCnToolStripMenuItem
        '
        Me.SaleReturnCnToolStripMenuItem.Name = "SaleReturnCnToolStripMenuItem"
        Me.SaleReturnCnToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.SaleReturnCnToolStripMenuItem.Text = "Sale Return (CN)"
        '
        'SaleReturnCnEditToolStripMenuItem
        '
        Me.SaleReturnCnEditToolStripMenuItem.Name = "SaleReturnCnEditToolStripMenuItem"
        Me.SaleReturnCnEditToolStripMenuItem.Size = New System.Drawing.Size(232, 26)
        Me.SaleReturnCnEditToolStripMenuItem.Text = "Sale Return (CN) Edit"
        '
        'ReceiptToolStripMenuItem
        '
        Me.ReceiptToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EntryToolStripMenuItem1, Me.UpdateToolStripMenuItem1})
        Me.ReceiptToolStripMenuItem.Name = "ReceiptToolStripMenuItem"
        Me.ReceiptToolStripMenuItem.Size = New System.Drawing.Size(113, 25)
        Me.ReceiptToolStripMenuItem.Text = "&Receipt Entry"
        '
        'EntryToolStripMenuItem1
        '
        Me.EntryToolStripMenuItem1.Name = "EntryToolStripMenuItem1"
        Me.EntryToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.EntryToolStripMenuItem1.Size = New System.Drawing.Size(168, 26)
        Me.EntryToolStripMenuItem1.Text = "New"
        '
        'UpdateToolStripMenuItem1
        '
        Me.UpdateToolStripMenuItem1.Name = "UpdateToolStripMenuItem1"
        Me.UpdateToolStripMenuItem1.Size = New System.Drawing.Size(168, 26)
        Me.UpdateToolStripMenuItem1.Text = "Edit / Delete"
        '
        'VoucherToolStripMenuItem
        '
        Me.VoucherToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EntryToolStripMenuItem2, Me.UpdateToolStripMenuItem2})
        Me.VoucherToolStripMenuItem.Name = "VoucherToolStripMenuItem"
        Me.VoucherToolStripMenuItem.Size = New System.Drawing.Size(122, 25)
        Me.VoucherToolStripMenuItem.Text = "&Payment Entry"
        '
        'EntryToolStripMenuItem2
        '
        Me.EntryToolStripMenuItem2.Name = "EntryToolStripMenuItem2"
        Me.EntryToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.EntryToolStripMenuItem2.Size = New System.Drawing.Size(168, 26)
        Me.EntryToolStripMenuItem2.Text = "New"
        '
        'UpdateToolStripMenuItem2
        '
        Me.UpdateToolStripMenuItem2.Name = "UpdateToolStripMenuItem2"
        Me.UpdateToolStripMenuItem2.Size = New System.Drawing.Size(168, 26)
        Me.UpdateToolStripMenuItem2.Text = "Edit / Delete"
        '
        'JournalEntryToolStripMenuItem
        '
        Me.JournalEntryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.EditDeleteToolStripMenuItem})
        Me.JournalEntryToolStripMenuItem.Name = "JournalEntryToolStripMenuItem"
        Me.JournalEntryToolStripMenuItem.Size = New System.Drawing.Size(113, 25)
        Me.JournalEntryToolStripMenuItem.Text = "&Journal Entry"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.J), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(164, 26)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'EditDeleteToolStripMenuItem
        '
        Me.EditDeleteToolStripMenuItem.Name = "EditDeleteToolStripMenuItem"
        Me.EditDeleteToolStripMenuItem.Size = New System.Drawing.Size(164, 26)
        Me.EditDeleteToolStripMenuItem.Text = "Edit / Delete"
        '
        'LedgerAccountToolStripMenuItem
        '
        Me.LedgerAccountToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DayBookToolStripMenuItem, Me.AllLedgerToolStripMenuItem, Me.MiniStatmentToolStripMenuItem, Me.SaleReportToolStripMenuItem, Me.StockStatemtToolStripMenuItem, Me.StockStatmentShortToolStripMenuItem, Me.SaleReportToolStripMenuItem1, Me.SaleReportSupplierItemToolStripMenuItem})
        Me.LedgerAccountToolStripMenuItem.Name = "LedgerAccountToolStripMenuItem"
        Me.LedgerAccountToolStripMenuItem.Size = New System.Drawing.Size(130, 25)
        Me.LedgerAccountToolStripMenuItem.Text = "Ledger Account"
        '
        'DayBookToolStripMenuItem
        '
        Me.DayBookToolStripMenuItem.Name = "DayBookToolStripMenuItem"
        Me.DayBookToolStripMenuItem.Size = New System.Drawing.Size(294, 26)
        Me.DayBookToolStripMenuItem.Text = "Day Book"
        '
        'AllLedgerToolStripMenuItem
        '
        Me.AllLedgerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccountNameWiseToolStripMenuItem, Me.GroupWiseToolStripMenuItem})
        Me.AllLedgerToolStripMenuItem.Name = "AllLedgerToolStripMenuItem"
        Me.AllLedgerToolStripMenuItem.Size = New System.Drawing.Size(294, 26)
        Me.AllLedgerToolStripMenuItem.Text = "All Ledger"
        '
        'AccountNameWiseToolStripMenuItem
        '
        Me.AccountNameWiseToolStripMenuItem.Name = "AccountNameWiseToolStripMenuItem"
        Me.AccountNameWiseToolStripMenuItem.Size = New System.Drawing.Size(220, 26)
        Me.AccountNameWiseToolStripMenuItem.Text = "Account Name Wise"
        '
        'GroupWiseToolStripMenuItem
        '
        Me.GroupWiseToolStripMenuItem.Name = "GroupWiseToolStripMenuItem"
        Me.GroupWiseToolStripMenuItem.Size = New System.Drawing.Size(220, 26)
        Me.GroupWiseToolStripMenuItem.Text = "Group Wise"
        '
        'MiniStatmentToolStripMenuItem
        '
        Me.MiniStatmentToolStripMenuItem.Name = "MiniStatmentToolStripMenuItem"
        Me.MiniStatmentToolStripMenuItem.Size = New System.Drawing.Size(294, 26)
        Me.MiniStatmentToolStripMenuItem.Text = "Ledger Statment / Daily Report"
        '
        'SaleReportToolStripMenuItem
        '
        Me.SaleReportToolStripMenuItem.Name = "SaleReportToolStripMenuItem"
        Me.SaleReportToolStripMenuItem.Size = New System.Drawing.Size(294, 26)
        Me.SaleReportToolStripMenuItem.Text = "Pur And Sale Report"
        '
        'StockStatemtToolStripMenuItem
        '
        Me.StockStatemtToolStripMenuItem.Name = "StockStatemtToolStripMenuItem"
        Me.StockStatemtToolStripMenuItem.Size = New System.Drawing.Size(294, 26)
        Me.StockStatemtToolStripMenuItem.Text = "Stock Statemt Details"
        '
        'StockStatmentShortToolStripMenuItem
        '
        Me.StockStatmentShortToolStripMenuItem.Name = "StockStatmentShortToolStripMenuItem"
        Me.StockStatmentShortToolStripMenuItem.Size = New System.Drawing.Size(294, 26)
        Me.StockStatmentShortToolStripMenuItem.Text = "Stock Statment Short"
        '
        'SaleReportToolStripMenuItem1
        '
        Me.SaleReportToolStripMenuItem1.Name = "SaleReportToolStripMenuItem1"
        Me.SaleReportToolStripMenuItem1.Size = New System.Drawing.Size(294, 26)
        Me.SaleReportToolStripMenuItem1.Text = "Sale Report"
        '
        'SaleReportSupplierItemToolStripMenuItem
        '
        Me.SaleReportSupplierItemToolStripMenuItem.Name = "SaleReportSupplierItemToolStripMenuItem"
        Me.SaleReportSupplierItemToolStripMenuItem.Size = New System.Drawing.Size(294, 26)
        Me.SaleReportSupplierItemToolStripMenuItem.Text = "FARDI REPORT(SALE)"
        '
        'StockRefreshToolStripMenuItem
        '
        Me.StockRefreshToolStripMenuItem.Name = "StockRefreshToolStripMenuItem"
        Me.StockRefreshToolStripMenuItem.Size = New System.Drawing.Size(116, 25)
        Me.StockRefreshToolStripMenuItem.Text = "Stock Refresh"
        '
        'SettingToolStripMenuItem
        '
        Me.SettingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ErrorToolStripMenuItem})
        Me.SettingToolStripMenuItem.Name = "SettingToolStripMenuItem"
        Me.SettingToolStripMenuItem.Size = New System.Drawing.Size(71, 25)
        Me.SettingToolStripMenuItem.Text = "Setting"
        '
        'ErrorToolStripMenuItem
        '
        Me.ErrorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PurchaseToolStripMenuItem1, Me.DublicateSaleToolStripMenuItem, Me.DeleteSnoSaleToolStripMenuItem, Me.DeleteSnoPurGreenVegToolStripMenuItem, Me.SaleBillAccountUpdateToolStripMenuItem})
        Me.ErrorToolStripMenuItem.Name = "ErrorToolStripMenuItem"
        Me.ErrorToolStripMenuItem.Size = New System.Drawing.Size(115, 26)
        Me.ErrorToolStripMenuItem.Text = "Error"
        '
        'PurchaseToolStripMenuItem1
        '
        Me.PurchaseToolStripMenuItem1.Name = "PurchaseToolStripMenuItem1"
        Me.PurchaseToolStripMenuItem1.Size = New System.Drawing.Size(259, 26)
        Me.PurchaseToolStripMenuItem1.Text = "Purchase"
        '
        'DublicateSaleToolStripMenuItem
        '
        Me.DublicateSaleToolStripMenuItem.Name = "DublicateSaleToolStripMenuItem"
        Me.DublicateSaleToolStripMenuItem.Size = New System.Drawing.Size(259, 26)
        Me.DublicateSaleToolStripMenuItem.Text = "Dublicate Sale"
        '
        'DeleteSnoSaleToolStripMenuItem
        '
        Me.DeleteSnoSaleToolStripMenuItem.Name = "DeleteSnoSaleToolStripMenuItem"
        Me.DeleteSnoSaleToolStripMenuItem.Size = New System.Drawing.Size(259, 26)
        Me.DeleteSnoSaleToolStripMenuItem.Text = "Delete Sno Sale"
        '
        'DeleteSnoPurGreenVegToolStripMenuItem
        '
        Me.DeleteSnoPurGreenVegToolStripMenuItem.Name = "DeleteSnoPurGreenVegToolStripMenuItem"
        Me.DeleteSnoPurGreenVegToolStripMenuItem.Size = New System.Drawing.Size(259, 26)
        Me.DeleteSnoPurGreenVegToolStripMenuItem.Text = "Delete Sno Pur Green Veg"
        '
        'SaleBillAccountUpdateToolStripMenuItem
        '
        Me.SaleBillAccountUpdateToolStripMenuItem.Name = "SaleBillAccountUpdateToolStripMenuItem"
        Me.SaleBillAccountUpdateToolStripMenuItem.Size = New System.Drawing.Size(259, 26)
        Me.SaleBillAccountUpdateToolStripMenuItem.Text = "Sale bill account update"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(46, 25)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'btndel
        '
        Me.btndel.Location = New System.Drawing.Point(0, 32)
        Me.btndel.Name = "btndel"
        Me.btndel.Size = New System.Drawing.Size(129, 30)
        Me.btndel.TabIndex = 1662
        Me.btndel.Text = "&Purchase Bill"
        Me.btndel.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(0, 62)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(129, 30)
        Me.Button1.TabIndex = 1663
        Me.Button1.Text = "&Sales Bill"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(0, 91)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(129, 30)
        Me.Button2.TabIndex = 1664
        Me.Button2.Text = "&Bijak"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(0, 120)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(129, 30)
        Me.Button3.TabIndex = 1666
        Me.Button3.Text = "&Quatation Bill"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 379)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(128, 107)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1665
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1, 490)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(889, 255)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LavenderBlush
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(129, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(761, 458)
        Me.GroupBox1.TabIndex = 1667
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "-"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.White
        Me.GroupBox8.Controls.Add(Me.lbljournaldrtotal)
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.Controls.Add(Me.lbljournalcrtotal)
        Me.GroupBox8.Controls.Add(Me.Label6)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox8.Location = New System.Drawing.Point(477, 118)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(276, 100)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Journal Entry Details :-"
        '
        'lbljournaldrtotal
        '
        Me.lbljournaldrtotal.AutoSize = True
        Me.lbljournaldrtotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbljournaldrtotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbljournaldrtotal.Location = New System.Drawing.Point(150, 64)
        Me.lbljournaldrtotal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbljournaldrtotal.Name = "lbljournaldrtotal"
        Me.lbljournaldrtotal.Size = New System.Drawing.Size(36, 18)
        Me.lbljournaldrtotal.TabIndex = 730
        Me.lbljournaldrtotal.Text = "0.00"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(7, 63)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(95, 18)
        Me.Label8.TabIndex = 729
        Me.Label8.Text = "Total Dr Amt:"
        '
        'lbljournalcrtotal
        '
        Me.lbljournalcrtotal.AutoSize = True
        Me.lbljournalcrtotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbljournalcrtotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbljournalcrtotal.Location = New System.Drawing.Point(154, 35)
        Me.lbljournalcrtotal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbljournalcrtotal.Name = "lbljournalcrtotal"
        Me.lbljournalcrtotal.Size = New System.Drawing.Size(36, 18)
        Me.lbljournalcrtotal.TabIndex = 728
        Me.lbljournalcrtotal.Text = "0.00"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(7, 34)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 18)
        Me.Label6.TabIndex = 727
        Me.Label6.Text = "Total Cr Amt:"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.lblexpensesnoof)
        Me.GroupBox7.Controls.Add(Me.lblexptotal)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.Label4)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox7.Location = New System.Drawing.Point(241, 118)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(229, 100)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Expenses Details :-"
        '
        'lblexpensesnoof
        '
        Me.lblexpensesnoof.AutoSize = True
        Me.lblexpensesnoof.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblexpensesnoof.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblexpensesnoof.Location = New System.Drawing.Point(145, 62)
        Me.lblexpensesnoof.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblexpensesnoof.Name = "lblexpensesnoof"
        Me.lblexpensesnoof.Size = New System.Drawing.Size(16, 18)
        Me.lblexpensesnoof.TabIndex = 734
        Me.lblexpensesnoof.Text = "0"
        '
        'lblexptotal
        '
        Me.lblexptotal.AutoSize = True
        Me.lblexptotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblexptotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblexptotal.Location = New System.Drawing.Point(134, 34)
        Me.lblexptotal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblexptotal.Name = "lblexptotal"
        Me.lblexptotal.Size = New System.Drawing.Size(36, 18)
        Me.lblexptotal.TabIndex = 726
        Me.lblexptotal.Text = "0.00"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(11, 63)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(93, 18)
        Me.Label11.TabIndex = 733
        Me.Label11.Text = "Total No Of :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(7, 33)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 18)
        Me.Label4.TabIndex = 725
        Me.Label4.Text = "Total Dr Amt:"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.lblincomenoof)
        Me.GroupBox6.Controls.Add(Me.lblincometotal)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox6.Location = New System.Drawing.Point(6, 117)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(229, 100)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Income Details :-"
        '
        'lblincomenoof
        '
        Me.lblincomenoof.AutoSize = True
        Me.lblincomenoof.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblincomenoof.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblincomenoof.Location = New System.Drawing.Point(140, 63)
        Me.lblincomenoof.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblincomenoof.Name = "lblincomenoof"
        Me.lblincomenoof.Size = New System.Drawing.Size(16, 18)
        Me.lblincomenoof.TabIndex = 732
        Me.lblincomenoof.Text = "0"
        '
        'lblincometotal
        '
        Me.lblincometotal.AutoSize = True
        Me.lblincometotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblincometotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblincometotal.Location = New System.Drawing.Point(126, 34)
        Me.lblincometotal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblincometotal.Name = "lblincometotal"
        Me.lblincometotal.Size = New System.Drawing.Size(36, 18)
        Me.lblincometotal.TabIndex = 724
        Me.lblincometotal.Text = "0.00"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(7, 64)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 18)
        Me.Label5.TabIndex = 731
        Me.Label5.Text = "Total No Of :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(5, 33)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 18)
        Me.Label1.TabIndex = 723
        Me.Label1.Text = "Total Cr Amt:"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox5.Controls.Add(Me.Button19)
        Me.GroupBox5.Controls.Add(Me.Button18)
        Me.GroupBox5.Controls.Add(Me.txtreporttype)
        Me.GroupBox5.Controls.Add(Me.Button17)
        Me.GroupBox5.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox5.Controls.Add(Me.DateTimePicker3)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.txttotaldebit)
        Me.GroupBox5.Controls.Add(Me.txttotalcredit)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Location = New System.Drawing.Point(2, 413)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Size = New System.Drawing.Size(757, 44)
        Me.GroupBox5.TabIndex = 15
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "--"
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Lime
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button19.Location = New System.Drawing.Point(482, 11)
        Me.Button19.Margin = New System.Windows.Forms.Padding(2)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(48, 24)
        Me.Button19.TabIndex = 727
        Me.Button19.Text = "&Excel"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Silver
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button18.Location = New System.Drawing.Point(432, 11)
        Me.Button18.Margin = New System.Windows.Forms.Padding(2)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(56, 24)
        Me.Button18.TabIndex = 726
        Me.Button18.Text = "&Print"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'txtreporttype
        '
        Me.txtreporttype.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtreporttype.ForeColor = System.Drawing.Color.Maroon
        Me.txtreporttype.FormattingEnabled = True
        Me.txtreporttype.Items.AddRange(New Object() {"SALE", "PURCHASE", "RECEIPT", "VOUCHER", "CREDIT_NOTE", "DEBIT_NOTE", "JOURNAL", "DAY_BOOK"})
        Me.txtreporttype.Location = New System.Drawing.Point(2, 12)
        Me.txtreporttype.Margin = New System.Windows.Forms.Padding(2)
        Me.txtreporttype.Name = "txtreporttype"
        Me.txtreporttype.Size = New System.Drawing.Size(85, 21)
        Me.txtreporttype.TabIndex = 725
        Me.txtreporttype.Text = "DAY_BOOK"
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(365, 11)
        Me.Button17.Margin = New System.Windows.Forms.Padding(2)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(68, 27)
        Me.Button17.TabIndex = 724
        Me.Button17.Text = "Refresh"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarMonthBackground = System.Drawing.Color.Cyan
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(260, 12)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker2.MinDate = New Date(2024, 2, 13, 0, 0, 0, 0)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(105, 26)
        Me.DateTimePicker2.TabIndex = 723
        Me.DateTimePicker2.Value = New Date(2024, 2, 13, 0, 0, 0, 0)
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.CalendarMonthBackground = System.Drawing.Color.Cyan
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3.Location = New System.Drawing.Point(157, 12)
        Me.DateTimePicker3.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker3.MinDate = New Date(2024, 2, 13, 0, 0, 0, 0)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(102, 26)
        Me.DateTimePicker3.TabIndex = 721
        Me.DateTimePicker3.Value = New Date(2024, 2, 13, 0, 0, 0, 0)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Location = New System.Drawing.Point(86, 15)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 15)
        Me.Label15.TabIndex = 722
        Me.Label15.Text = "Date Range....."
        '
        'txttotaldebit
        '
        Me.txttotaldebit.BackColor = System.Drawing.Color.White
        Me.txttotaldebit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttotaldebit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotaldebit.ForeColor = System.Drawing.Color.Maroon
        Me.txttotaldebit.Location = New System.Drawing.Point(607, 13)
        Me.txttotaldebit.Margin = New System.Windows.Forms.Padding(2)
        Me.txttotaldebit.Name = "txttotaldebit"
        Me.txttotaldebit.Size = New System.Drawing.Size(66, 17)
        Me.txttotaldebit.TabIndex = 720
        Me.txttotaldebit.Text = "0"
        Me.txttotaldebit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txttotalcredit
        '
        Me.txttotalcredit.BackColor = System.Drawing.Color.White
        Me.txttotalcredit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttotalcredit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotalcredit.ForeColor = System.Drawing.Color.Maroon
        Me.txttotalcredit.Location = New System.Drawing.Point(677, 13)
        Me.txttotalcredit.Margin = New System.Windows.Forms.Padding(2)
        Me.txttotalcredit.Name = "txttotalcredit"
        Me.txttotalcredit.Size = New System.Drawing.Size(74, 17)
        Me.txttotalcredit.TabIndex = 719
        Me.txttotalcredit.Text = "0"
        Me.txttotalcredit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(529, 14)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 16)
        Me.Label14.TabIndex = 718
        Me.Label14.Text = "Total Amt .."
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.lblbijaknoof)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(477, 13)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(278, 100)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Bijak Details :-"
        '
        'lblbijaknoof
        '
        Me.lblbijaknoof.AutoSize = True
        Me.lblbijaknoof.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbijaknoof.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblbijaknoof.Location = New System.Drawing.Point(167, 32)
        Me.lblbijaknoof.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblbijaknoof.Name = "lblbijaknoof"
        Me.lblbijaknoof.Size = New System.Drawing.Size(16, 18)
        Me.lblbijaknoof.TabIndex = 726
        Me.lblbijaknoof.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(9, 33)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 18)
        Me.Label3.TabIndex = 725
        Me.Label3.Text = "Total No Of :"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.lblpurchasenoof)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(241, 13)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(229, 100)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Purchase Details :-"
        '
        'lblpurchasenoof
        '
        Me.lblpurchasenoof.AutoSize = True
        Me.lblpurchasenoof.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpurchasenoof.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblpurchasenoof.Location = New System.Drawing.Point(146, 29)
        Me.lblpurchasenoof.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblpurchasenoof.Name = "lblpurchasenoof"
        Me.lblpurchasenoof.Size = New System.Drawing.Size(16, 18)
        Me.lblpurchasenoof.TabIndex = 728
        Me.lblpurchasenoof.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(11, 31)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(93, 18)
        Me.Label7.TabIndex = 727
        Me.Label7.Text = "Total No Of :"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.lblsalenoof)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(6, 13)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(229, 100)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sale Details :-"
        '
        'lblsalenoof
        '
        Me.lblsalenoof.AutoSize = True
        Me.lblsalenoof.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsalenoof.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblsalenoof.Location = New System.Drawing.Point(142, 32)
        Me.lblsalenoof.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblsalenoof.Name = "lblsalenoof"
        Me.lblsalenoof.Size = New System.Drawing.Size(16, 18)
        Me.lblsalenoof.TabIndex = 730
        Me.lblsalenoof.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(8, 33)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 18)
        Me.Label10.TabIndex = 729
        Me.Label10.Text = "Total No Of :"
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox9.Controls.Add(Me.Label24)
        Me.GroupBox9.Controls.Add(Me.lblusername)
        Me.GroupBox9.Controls.Add(Me.Labelcompany)
        Me.GroupBox9.Controls.Add(Me.Labelmobileno)
        Me.GroupBox9.Controls.Add(Me.Label2)
        Me.GroupBox9.Controls.Add(Me.Labeldlno)
        Me.GroupBox9.Controls.Add(Me.Label9)
        Me.GroupBox9.Controls.Add(Me.Labelstate)
        Me.GroupBox9.Controls.Add(Me.Label12)
        Me.GroupBox9.Controls.Add(Me.Labelgstno)
        Me.GroupBox9.Controls.Add(Me.Label13)
        Me.GroupBox9.Controls.Add(Me.Labeladdress1)
        Me.GroupBox9.Location = New System.Drawing.Point(892, 560)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Size = New System.Drawing.Size(437, 144)
        Me.GroupBox9.TabIndex = 1668
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "--"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Maroon
        Me.Label24.Location = New System.Drawing.Point(6, 98)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(55, 16)
        Me.Label24.TabIndex = 12
        Me.Label24.Text = "USER  :"
        '
        'lblusername
        '
        Me.lblusername.AutoSize = True
        Me.lblusername.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblusername.ForeColor = System.Drawing.Color.Maroon
        Me.lblusername.Location = New System.Drawing.Point(68, 97)
        Me.lblusername.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblusername.Name = "lblusername"
        Me.lblusername.Size = New System.Drawing.Size(60, 16)
        Me.lblusername.TabIndex = 11
        Me.lblusername.Text = "usrname"
        '
        'Labelcompany
        '
        Me.Labelcompany.AutoSize = True
        Me.Labelcompany.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Labelcompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelcompany.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Labelcompany.Location = New System.Drawing.Point(5, 13)
        Me.Labelcompany.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Labelcompany.Name = "Labelcompany"
        Me.Labelcompany.Size = New System.Drawing.Size(124, 20)
        Me.Labelcompany.TabIndex = 0
        Me.Labelcompany.Text = "Labelcompany"
        '
        'Labelmobileno
        '
        Me.Labelmobileno.AutoSize = True
        Me.Labelmobileno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelmobileno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labelmobileno.Location = New System.Drawing.Point(319, 80)
        Me.Labelmobileno.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Labelmobileno.Name = "Labelmobileno"
        Me.Labelmobileno.Size = New System.Drawing.Size(77, 16)
        Me.Labelmobileno.TabIndex = 9
        Me.Labelmobileno.Text = "MOBILENO"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(230, 80)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "MOBILE NO      :"
        '
        'Labeldlno
        '
        Me.Labeldlno.AutoSize = True
        Me.Labeldlno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeldlno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labeldlno.Location = New System.Drawing.Point(66, 78)
        Me.Labeldlno.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Labeldlno.Name = "Labeldlno"
        Me.Labeldlno.Size = New System.Drawing.Size(45, 16)
        Me.Labeldlno.TabIndex = 7
        Me.Labeldlno.Text = "DLNO"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(6, 78)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(54, 16)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "DL NO :"
        '
        'Labelstate
        '
        Me.Labelstate.AutoSize = True
        Me.Labelstate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelstate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labelstate.Location = New System.Drawing.Point(328, 55)
        Me.Labelstate.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Labelstate.Name = "Labelstate"
        Me.Labelstate.Size = New System.Drawing.Size(101, 16)
        Me.Labelstate.TabIndex = 5
        Me.Labelstate.Text = "STATE NAME :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(230, 56)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(101, 16)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "STATE NAME :"
        '
        'Labelgstno
        '
        Me.Labelgstno.AutoSize = True
        Me.Labelgstno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelgstno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labelgstno.Location = New System.Drawing.Point(64, 56)
        Me.Labelgstno.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Labelgstno.Name = "Labelgstno"
        Me.Labelgstno.Size = New System.Drawing.Size(69, 16)
        Me.Labelgstno.TabIndex = 3
        Me.Labelgstno.Text = "GSTINNO"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(6, 56)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 16)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "GSTIN :"
        '
        'Labeladdress1
        '
        Me.Labeladdress1.AutoSize = True
        Me.Labeladdress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeladdress1.ForeColor = System.Drawing.Color.Maroon
        Me.Labeladdress1.Location = New System.Drawing.Point(6, 37)
        Me.Labeladdress1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Labeladdress1.Name = "Labeladdress1"
        Me.Labeladdress1.Size = New System.Drawing.Size(39, 16)
        Me.Labeladdress1.TabIndex = 1
        Me.Labeladdress1.Text = "add1"
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox10.Controls.Add(Me.lblaccounttype)
        Me.GroupBox10.Controls.Add(Me.lblpathname)
        Me.GroupBox10.Controls.Add(Me.txtdays)
        Me.GroupBox10.Controls.Add(Me.Label16)
        Me.GroupBox10.Controls.Add(Me.Label17)
        Me.GroupBox10.Controls.Add(Me.Label18)
        Me.GroupBox10.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox10.Controls.Add(Me.DateTimePicker2end)
        Me.GroupBox10.Controls.Add(Me.DateTimePicker1start)
        Me.GroupBox10.Controls.Add(Me.Label19)
        Me.GroupBox10.Controls.Add(Me.Label20)
        Me.GroupBox10.Controls.Add(Me.txtpcname)
        Me.GroupBox10.Controls.Add(Me.Label21)
        Me.GroupBox10.Controls.Add(Me.txtusername)
        Me.GroupBox10.Controls.Add(Me.Label22)
        Me.GroupBox10.Controls.Add(Me.txtidno)
        Me.GroupBox10.Controls.Add(Me.Label23)
        Me.GroupBox10.Controls.Add(Me.txtdataname)
        Me.GroupBox10.Location = New System.Drawing.Point(893, 404)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox10.Size = New System.Drawing.Size(433, 161)
        Me.GroupBox10.TabIndex = 1669
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "--"
        '
        'lblaccounttype
        '
        Me.lblaccounttype.AutoSize = True
        Me.lblaccounttype.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblaccounttype.ForeColor = System.Drawing.Color.Silver
        Me.lblaccounttype.Location = New System.Drawing.Point(218, 64)
        Me.lblaccounttype.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblaccounttype.Name = "lblaccounttype"
        Me.lblaccounttype.Size = New System.Drawing.Size(81, 16)
        Me.lblaccounttype.TabIndex = 19
        Me.lblaccounttype.Text = "ACCOUNT"
        '
        'lblpathname
        '
        Me.lblpathname.AutoSize = True
        Me.lblpathname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpathname.ForeColor = System.Drawing.Color.Silver
        Me.lblpathname.Location = New System.Drawing.Point(219, 13)
        Me.lblpathname.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblpathname.Name = "lblpathname"
        Me.lblpathname.Size = New System.Drawing.Size(47, 16)
        Me.lblpathname.TabIndex = 18
        Me.lblpathname.Text = "Path.."
        '
        'txtdays
        '
        Me.txtdays.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtdays.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtdays.Location = New System.Drawing.Point(95, 106)
        Me.txtdays.Margin = New System.Windows.Forms.Padding(2)
        Me.txtdays.Name = "txtdays"
        Me.txtdays.ReadOnly = True
        Me.txtdays.Size = New System.Drawing.Size(65, 26)
        Me.txtdays.TabIndex = 17
        Me.txtdays.Text = "0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Silver
        Me.Label16.Location = New System.Drawing.Point(6, 109)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(84, 16)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Total Days"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(211, 110)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 16)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(164, 109)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 16)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "Time:"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(96, 11)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(119, 26)
        Me.DateTimePicker1.TabIndex = 13
        Me.DateTimePicker1.Value = New Date(2023, 8, 1, 0, 0, 0, 0)
        '
        'DateTimePicker2end
        '
        Me.DateTimePicker2end.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2end.Location = New System.Drawing.Point(202, 130)
        Me.DateTimePicker2end.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker2end.Name = "DateTimePicker2end"
        Me.DateTimePicker2end.Size = New System.Drawing.Size(102, 26)
        Me.DateTimePicker2end.TabIndex = 12
        Me.DateTimePicker2end.Value = New Date(2021, 4, 23, 0, 0, 0, 0)
        '
        'DateTimePicker1start
        '
        Me.DateTimePicker1start.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1start.Location = New System.Drawing.Point(95, 130)
        Me.DateTimePicker1start.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker1start.Name = "DateTimePicker1start"
        Me.DateTimePicker1start.Size = New System.Drawing.Size(105, 26)
        Me.DateTimePicker1start.TabIndex = 3
        Me.DateTimePicker1start.Value = New Date(2021, 4, 23, 0, 0, 0, 0)
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Silver
        Me.Label19.Location = New System.Drawing.Point(5, 14)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(94, 16)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Current Date"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Silver
        Me.Label20.Location = New System.Drawing.Point(5, 133)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(108, 16)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "Financial Year"
        '
        'txtpcname
        '
        Me.txtpcname.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtpcname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtpcname.Location = New System.Drawing.Point(95, 83)
        Me.txtpcname.Margin = New System.Windows.Forms.Padding(2)
        Me.txtpcname.Name = "txtpcname"
        Me.txtpcname.ReadOnly = True
        Me.txtpcname.Size = New System.Drawing.Size(119, 26)
        Me.txtpcname.TabIndex = 9
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Silver
        Me.Label21.Location = New System.Drawing.Point(6, 88)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(71, 16)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "Pc Name"
        '
        'txtusername
        '
        Me.txtusername.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtusername.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtusername.Location = New System.Drawing.Point(95, 61)
        Me.txtusername.Margin = New System.Windows.Forms.Padding(2)
        Me.txtusername.Name = "txtusername"
        Me.txtusername.ReadOnly = True
        Me.txtusername.Size = New System.Drawing.Size(119, 26)
        Me.txtusername.TabIndex = 7
        Me.txtusername.Text = "Username"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Silver
        Me.Label22.Location = New System.Drawing.Point(5, 62)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(86, 16)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "User Name"
        '
        'txtidno
        '
        Me.txtidno.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtidno.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtidno.Location = New System.Drawing.Point(176, 39)
        Me.txtidno.Margin = New System.Windows.Forms.Padding(2)
        Me.txtidno.Name = "txtidno"
        Me.txtidno.ReadOnly = True
        Me.txtidno.Size = New System.Drawing.Size(38, 26)
        Me.txtidno.TabIndex = 5
        Me.txtidno.Text = "1"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Silver
        Me.Label23.Location = New System.Drawing.Point(5, 41)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(86, 16)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "Data Name"
        '
        'txtdataname
        '
        Me.txtdataname.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtdataname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtdataname.Location = New System.Drawing.Point(95, 39)
        Me.txtdataname.Margin = New System.Windows.Forms.Padding(2)
        Me.txtdataname.Name = "txtdataname"
        Me.txtdataname.ReadOnly = True
        Me.txtdataname.Size = New System.Drawing.Size(65, 26)
        Me.txtdataname.TabIndex = 3
        Me.txtdataname.Text = "tortanix1"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(3, 351)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(117, 24)
        Me.CheckBox1.TabIndex = 1670
        Me.CheckBox1.Text = "Show Image"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(1, 150)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(129, 30)
        Me.Button4.TabIndex = 1671
        Me.Button4.Text = "&Sale Return( Cn )"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'greenvegetablework
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1329, 749)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "greenvegetablework"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "greenvegetablework"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
