Partial Class accountwork
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'AccountNameToolStripMenuItem1
        '
        Me.AccountNameToolStripMenuItem1.Name = "AccountNameToolStripMenuItem1"
        Me.AccountNameToolStripMenuItem1.Size = New System.Drawing.Size(337, 22)
        Me.AccountNameToolStripMenuItem1.Text = "Account Name"
        '
        'MinimamStockWithQuickOrderSystemToolStripMenuItem
        '
        Me.MinimamStockWithQuickOrderSystemToolStripMenuItem.Name = "MinimamStockWithQuickOrderSystemToolStripMenuItem"
        Me.MinimamStockWithQuickOrderSystemToolStripMenuItem.Size = New System.Drawing.Size(337, 22)
        Me.MinimamStockWithQuickOrderSystemToolStripMenuItem.Text = "Minimam Stock With Quick Order System"
        '
        'OpeningAndPurStockToolStripMenuItem
        '
        Me.OpeningAndPurStockToolStripMenuItem.Name = "OpeningAndPurStockToolStripMenuItem"
        Me.OpeningAndPurStockToolStripMenuItem.Size = New System.Drawing.Size(337, 22)
        Me.OpeningAndPurStockToolStripMenuItem.Text = "Opening And Pur Stock"
        '
        'OpeningStockImportByExcelToolStripMenuItem
        '
        Me.OpeningStockImportByExcelToolStripMenuItem.Name = "OpeningStockImportByExcelToolStripMenuItem"
        Me.OpeningStockImportByExcelToolStripMenuItem.Size = New System.Drawing.Size(337, 22)
        Me.OpeningStockImportByExcelToolStripMenuItem.Text = "Opening Stock Import By Excel"
        '
        'PurBillImportStockoutTransferToolStripMenuItem
        '
        Me.PurBillImportStockoutTransferToolStripMenuItem.Name = "PurBillImportStockoutTransferToolStripMenuItem"
        Me.PurBillImportStockoutTransferToolStripMenuItem.Size = New System.Drawing.Size(337, 22)
        Me.PurBillImportStockoutTransferToolStripMenuItem.Text = "Pur Bill Import Stockout Transfer"
        '
        'InvoiceToolStripMenuItem
        '
        Me.InvoiceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaleToolStripMenuItem, Me.PosToolStripMenuItem, Me.TestSToolStripMenuItem, Me.SaleOrdrToolStripMenuItem, Me.PurchaseToolStripMenuItem, Me.PurchaseOrderToolStripMenuItem1, Me.PatientRegistrationToolStripMenuItem, Me.SytemToolStripMenuItem, Me.SalePosToolStripMenuItem, Me.ImportBillToolStripMenuItem, Me.QuotationToolStripMenuItem1, Me.PointOfSaleToolStripMenuItem, Me.DirectBillOtherToolStripMenuItem, Me.EnqueryEntryToolStripMenuItem, Me.VenderAccountToolStripMenuItem})
        Me.InvoiceToolStripMenuItem.Name = "InvoiceToolStripMenuItem"
        Me.InvoiceToolStripMenuItem.Size = New System.Drawing.Size(104, 20)
        Me.InvoiceToolStripMenuItem.Text = "Invoice Entry"
        '
        'SaleToolStripMenuItem
        '
        Me.SaleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EntryToolStripMenuItem, Me.UpdateToolStripMenuItem, Me.SaleReportBillWiseAndUpdateToolStripMenuItem, Me.UpdateBillWithEstimateSaleToolStripMenuItem})
        Me.SaleToolStripMenuItem.Name = "SaleToolStripMenuItem"
        Me.SaleToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.SaleToolStripMenuItem.Text = "Sale Retail"
        '
        'EntryToolStripMenuItem
        '
        Me.EntryToolStripMenuItem.Name = "EntryToolStripMenuItem"
        Me.EntryToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.EntryToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.EntryToolStripMenuItem.Text = "New"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.UpdateToolStripMenuItem.Text = "Update_Delete"
        '
        'SaleReportBillWiseAndUpdateToolStripMenuItem
        '
        Me.SaleReportBillWiseAndUpdateToolStripMenuItem.Name = "SaleReportBillWiseAndUpdateToolStripMenuItem"
        Me.SaleReportBillWiseAndUpdateToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.SaleReportBillWiseAndUpdateToolStripMenuItem.Text = "Sale Report Bill Wise And Update"
        '
        'UpdateBillWithEstimateSaleToolStripMenuItem
        '
        Me.UpdateBillWithEstimateSaleToolStripMenuItem.Name = "UpdateBillWithEstimateSaleToolStripMenuItem"
        Me.UpdateBillWithEstimateSaleToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.UpdateBillWithEstimateSaleToolStripMenuItem.Text = "Update Bill With Estimate Sale"
        '
        'PosToolStripMenuItem
        '
        Me.PosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EntryToolStripMenuItem4, Me.UpdateDeleteToolStripMenuItem8})
        Me.PosToolStripMenuItem.Name = "PosToolStripMenuItem"
        Me.PosToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.PosToolStripMenuItem.Text = "Sale Wholsale"
        '
        'EntryToolStripMenuItem4
        '
        Me.EntryToolStripMenuItem4.Name = "EntryToolStripMenuItem4"
        Me.EntryToolStripMenuItem4.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.EntryToolStripMenuItem4.Size = New System.Drawing.Size(171, 22)
        Me.EntryToolStripMenuItem4.Text = "New"
        '
        'UpdateDeleteToolStripMenuItem8
        '
        Me.UpdateDeleteToolStripMenuItem8.Name = "UpdateDeleteToolStripMenuItem8"
        Me.UpdateDeleteToolStripMenuItem8.Size = New System.Drawing.Size(171, 22)
        Me.UpdateDeleteToolStripMenuItem8.Text = "Update_Delete"
        '
        'TestSToolStripMenuItem
        '
        Me.TestSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem17, Me.UpdateToolStripMenuItem8})
        Me.TestSToolStripMenuItem.Name = "TestSToolStripMenuItem"
        Me.TestSToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.TestSToolStripMenuItem.Text = "Pos Retail Bill"
        '
        'NewToolStripMenuItem17
        '
        Me.NewToolStripMenuItem17.Name = "NewToolStripMenuItem17"
        Me.NewToolStripMenuItem17.Size = New System.Drawing.Size(121, 22)
        Me.NewToolStripMenuItem17.Text = "New"
        '
        'UpdateToolStripMenuItem8
        '
        Me.UpdateToolStripMenuItem8.Name = "UpdateToolStripMenuItem8"
        Me.UpdateToolStripMenuItem8.Size = New System.Drawing.Size(121, 22)
        Me.UpdateToolStripMenuItem8.Text = "Update"
        '
        'SaleOrdrToolStripMenuItem
        '
        Me.SaleOrdrToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem10, Me.UpdateToolStripMenuItem3, Me.NewGiveAndReturnToolStripMenuItem})
        Me.SaleOrdrToolStripMenuItem.Name = "SaleOrdrToolStripMenuItem"
        Me.SaleOrdrToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.SaleOrdrToolStripMenuItem.Text = "Sale Order"
        '
        'NewToolStripMenuItem10
        '
        Me.NewToolStripMenuItem10.Name = "NewToolStripMenuItem10"
        Me.NewToolStripMenuItem10.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem10.Size = New System.Drawing.Size(210, 22)
        Me.NewToolStripMenuItem10.Text = "New"
        '
        'UpdateToolStripMenuItem3
        '
        Me.UpdateToolStripMenuItem3.Name = "UpdateToolStripMenuItem3"
        Me.UpdateToolStripMenuItem3.Size = New System.Drawing.Size(210, 22)
        Me.UpdateToolStripMenuItem3.Text = "Update&Delete"
        '
        'NewGiveAndReturnToolStripMenuItem
        '
        Me.NewGiveAndReturnToolStripMenuItem.Name = "NewGiveAndReturnToolStripMenuItem"
        Me.NewGiveAndReturnToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.NewGiveAndReturnToolStripMenuItem.Text = "New Give And Return"
        '
        'PurchaseToolStripMenuItem
        '
        Me.PurchaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem6, Me.UpdateDeleteToolStripMenuItem4, Me.PurchaseReportBillWiseAndUpdateToolStripMenuItem})
        Me.PurchaseToolStripMenuItem.Name = "PurchaseToolStripMenuItem"
        Me.PurchaseToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.PurchaseToolStripMenuItem.Text = "Purchase"
        '
        'NewToolStripMenuItem6
        '
        Me.NewToolStripMenuItem6.Name = "NewToolStripMenuItem6"
        Me.NewToolStripMenuItem6.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem6.Size = New System.Drawing.Size(319, 22)
        Me.NewToolStripMenuItem6.Text = "New"
        '
        'UpdateDeleteToolStripMenuItem4
        '
        Me.UpdateDeleteToolStripMenuItem4.Name = "UpdateDeleteToolStripMenuItem4"
        Me.UpdateDeleteToolStripMenuItem4.Size = New System.Drawing.Size(319, 22)
        Me.UpdateDeleteToolStripMenuItem4.Text = "Update_Delete"
        '
        'PurchaseReportBillWiseAndUpdateToolStripMenuItem
        '
        Me.PurchaseReportBillWiseAndUpdateToolStripMenuItem.Name = "PurchaseReportBillWiseAndUpdateToolStripMenuItem"
        Me.PurchaseReportBillWiseAndUpdateToolStripMenuItem.Size = New System.Drawing.Size(319, 22)
        Me.PurchaseReportBillWiseAndUpdateToolStripMenuItem.Text = "Purchase Report Bill Wise And Update"
        '
        'PurchaseOrderToolStripMenuItem1
        '
        Me.PurchaseOrderToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpdateToolStripMenuItem2, Me.UpdateDeleteToolStripMenuItem1})
        Me.PurchaseOrderToolStripMenuItem1.Name = "PurchaseOrderToolStripMenuItem1"
        Me.PurchaseOrderToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.PurchaseOrderToolStripMenuItem1.Text = "Purchase Order"
        '
        'UpdateToolStripMenuItem2
        '
        Me.UpdateToolStripMenuItem2.Name = "UpdateToolStripMenuItem2"
        Me.UpdateToolStripMenuItem2.Size = New System.Drawing.Size(171, 22)
        Me.UpdateToolStripMenuItem2.Text = "New"
        '
        'UpdateDeleteToolStripMenuItem1
        '
        Me.UpdateDeleteToolStripMenuItem1.Name = "UpdateDeleteToolStripMenuItem1"
        Me.UpdateDeleteToolStripMenuItem1.Size = New System.Drawing.Size(171, 22)
        Me.UpdateDeleteToolStripMenuItem1.Text = "Update_Delete"
        '
        'PatientRegistrationToolStripMenuItem
        '
        Me.PatientRegistrationToolStripMenuItem.Name = "PatientRegistrationToolStripMenuItem"
        Me.PatientRegistrationToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.PatientRegistrationToolStripMenuItem.Text = "Patient Registration"
        '
        'SytemToolStripMenuItem
        '
        Me.SytemToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TakeJobToolStripMenuItem, Me.GiveJobToolStripMenuItem})
        Me.SytemToolStripMenuItem.Name = "SytemToolStripMenuItem"
        Me.SytemToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.SytemToolStripMenuItem.Text = "Sytem"
        '
        'TakeJobToolStripMenuItem
        '
        Me.TakeJobToolStripMenuItem.Name = "TakeJobToolStripMenuItem"
        Me.TakeJobToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.TakeJobToolStripMenuItem.Text = "Take Job"
        '
        'GiveJobToolStripMenuItem
        '
        Me.GiveJobToolStripMenuItem.Name = "GiveJobToolStripMenuItem"
        Me.GiveJobToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.GiveJobToolStripMenuItem.Text = "Give Job"
        '
        'SalePosToolStripMenuItem
        '
        Me.SalePosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem15, Me.QuotationToolStripMenuItem, Me.OrderToolStripMenuItem})
        Me.SalePosToolStripMenuItem.Name = "SalePosToolStripMenuItem"
        Me.SalePosToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.SalePosToolStripMenuItem.Text = "Pos Invoice"
        '
        'NewToolStripMenuItem15
        '
        Me.NewToolStripMenuItem15.Name = "NewToolStripMenuItem15"
        Me.NewToolStripMenuItem15.Size = New System.Drawing.Size(138, 22)
        Me.NewToolStripMenuItem15.Text = "Sale"
        '
        'QuotationToolStripMenuItem
        '
        Me.QuotationToolStripMenuItem.Name = "QuotationToolStripMenuItem"
        Me.QuotationToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.QuotationToolStripMenuItem.Text = "Quotation"
        '
        'OrderToolStripMenuItem
        '
        Me.OrderToolStripMenuItem.Name = "OrderToolStripMenuItem"
        Me.OrderToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.OrderToolStripMenuItem.Text = "Order"
        '
        'ImportBillToolStripMenuItem
        '
        Me.ImportBillToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PurchaseStockToolStripMenuItem, Me.SaleStockToolStripMenuItem, Me.ByExcelToolStripMenuItem})
        Me.ImportBillToolStripMenuItem.Name = "ImportBillToolStripMenuItem"
        Me.ImportBillToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ImportBillToolStripMenuItem.Text = "Import Bill"
        '
        'PurchaseStockToolStripMenuItem
        '
        Me.PurchaseStockToolStripMenuItem.Name = "PurchaseStockToolStripMenuItem"
        Me.PurchaseStockToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.PurchaseStockToolStripMenuItem.Text = "Purchase Stock"
        '
        'SaleStockToolStripMenuItem
        '
        Me.SaleStockToolStripMenuItem.Name = "SaleStockToolStripMenuItem"
        Me.SaleStockToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.SaleStockToolStripMenuItem.Text = "Sale Stock"
        '
        'ByExcelToolStripMenuItem
        '
        Me.ByExcelToolStripMenuItem.Name = "ByExcelToolStripMenuItem"
        Me.ByExcelToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.ByExcelToolStripMenuItem.Text = "By excel"
        '
        'QuotationToolStripMenuItem1
        '
        Me.QuotationToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem20})
        Me.QuotationToolStripMenuItem1.Name = "QuotationToolStripMenuItem1"
        Me.QuotationToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.QuotationToolStripMenuItem1.Text = "Quotation"
        '
        'NewToolStripMenuItem20
        '
        Me.NewToolStripMenuItem20.Name = "NewToolStripMenuItem20"
        Me.NewToolStripMenuItem20.Size = New System.Drawing.Size(103, 22)
        Me.NewToolStripMenuItem20.Text = "New"
        '
        'PointOfSaleToolStripMenuItem
        '
        Me.PointOfSaleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaleToolStripMenuItem2, Me.CredinoteToolStripMenuItem, Me.PurchaseToolStripMenuItem1})
        Me.PointOfSaleToolStripMenuItem.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PointOfSaleToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PointOfSaleToolStripMenuItem.Name = "PointOfSaleToolStripMenuItem"
        Me.PointOfSaleToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.PointOfSaleToolStripMenuItem.Text = "Point of"
        '
        'SaleToolStripMenuItem2
        '
        Me.SaleToolStripMenuItem2.Name = "SaleToolStripMenuItem2"
        Me.SaleToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.SaleToolStripMenuItem2.Size = New System.Drawing.Size(216, 22)
        Me.SaleToolStripMenuItem2.Text = "Sale"
        '
        'CredinoteToolStripMenuItem
        '
        Me.CredinoteToolStripMenuItem.Name = "CredinoteToolStripMenuItem"
        Me.CredinoteToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.CredinoteToolStripMenuItem.Text = "Credinote(Pakka)"
        '
        'PurchaseToolStripMenuItem1
        '
        Me.PurchaseToolStripMenuItem1.Name = "PurchaseToolStripMenuItem1"
        Me.PurchaseToolStripMenuItem1.Size = New System.Drawing.Size(216, 22)
        Me.PurchaseToolStripMenuItem1.Text = "Purchase"
        '
        'DirectBillOtherToolStripMenuItem
        '
        Me.DirectBillOtherToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem21, Me.UpdateToolStripMenuItem9})
        Me.DirectBillOtherToolStripMenuItem.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectBillOtherToolStripMenuItem.Name = "DirectBillOtherToolStripMenuItem"
        Me.DirectBillOtherToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.DirectBillOtherToolStripMenuItem.Text = "Quick Bill Retails"
        '
        'NewToolStripMenuItem21
        '
        Me.NewToolStripMenuItem21.Name = "NewToolStripMenuItem21"
        Me.NewToolStripMenuItem21.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem21.Size = New System.Drawing.Size(170, 22)
        Me.NewToolStripMenuItem21.Text = "New"
        '
        'UpdateToolStripMenuItem9
        '
        Me.UpdateToolStripMenuItem9.Name = "UpdateToolStripMenuItem9"
        Me.UpdateToolStripMenuItem9.Size = New System.Drawing.Size(170, 22)
        Me.UpdateToolStripMenuItem9.Text = "Update"
        '
        'EnqueryEntryToolStripMenuItem
        '
        Me.EnqueryEntryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem22})
        Me.EnqueryEntryToolStripMenuItem.Name = "EnqueryEntryToolStripMenuItem"
        Me.EnqueryEntryToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.EnqueryEntryToolStripMenuItem.Text = "Enquery Entry"
        '
        'NewToolStripMenuItem22
        '
        Me.NewToolStripMenuItem22.Name = "NewToolStripMenuItem22"
        Me.NewToolStripMenuItem22.Size = New System.Drawing.Size(103, 22)
        Me.NewToolStripMenuItem22.Text = "New"
        '
        'VenderAccountToolStripMenuItem
        '
        Me.VenderAccountToolStripMenuItem.Name = "VenderAccountToolStripMenuItem"
        Me.VenderAccountToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.VenderAccountToolStripMenuItem.Text = "Vender Account"
        '
        'AARTHWORKToolStripMenuItem
        '
        Me.AARTHWORKToolStripMenuItem.Name = "AARTHWORKToolStripMenuItem"
        Me.AARTHWORKToolStripMenuItem.Size = New System.Drawing.Size(124, 20)
        Me.AARTHWORKToolStripMenuItem.Text = "Green Vegitable"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaleToolStripMenuItem1, Me.ServiceSaleToolStripMenuItem})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(153, 20)
        Me.ToolStripMenuItem4.Text = "Sqr And Pcs Working"
        '
        'SaleToolStripMenuItem1
        '
        Me.SaleToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EntryToolStripMenuItem8, Me.UpdateToolStripMenuItem6})
        Me.SaleToolStripMenuItem1.Name = "SaleToolStripMenuItem1"
        Me.SaleToolStripMenuItem1.Size = New System.Drawing.Size(156, 22)
        Me.SaleToolStripMenuItem1.Text = "Sale"
        '
        'EntryToolStripMenuItem8
        '
        Me.EntryToolStripMenuItem8.Name = "EntryToolStripMenuItem8"
        Me.EntryToolStripMenuItem8.Size = New System.Drawing.Size(121, 22)
        Me.EntryToolStripMenuItem8.Text = "Entry"
        '
        'UpdateToolStripMenuItem6
        '
        Me.UpdateToolStripMenuItem6.Name = "UpdateToolStripMenuItem6"
        Me.UpdateToolStripMenuItem6.Size = New System.Drawing.Size(121, 22)
        Me.UpdateToolStripMenuItem6.Text = "Update"
        '
        'ServiceSaleToolStripMenuItem
        '
        Me.ServiceSaleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EntryToolStripMenuItem9, Me.UpdateToolStripMenuItem7, Me.RenewToolStripMenuItem})
        Me.ServiceSaleToolStripMenuItem.Name = "ServiceSaleToolStripMenuItem"
        Me.ServiceSaleToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.ServiceSaleToolStripMenuItem.Text = "Service Sale"
        '
        'EntryToolStripMenuItem9
        '
        Me.EntryToolStripMenuItem9.Name = "EntryToolStripMenuItem9"
        Me.EntryToolStripMenuItem9.Size = New System.Drawing.Size(121, 22)
        Me.EntryToolStripMenuItem9.Text = "Entry"
        '
        'UpdateToolStripMenuItem7
        '
        Me.UpdateToolStripMenuItem7.Name = "UpdateToolStripMenuItem7"
        Me.UpdateToolStripMenuItem7.Size = New System.Drawing.Size(121, 22)
        Me.UpdateToolStripMenuItem7.Text = "Update"
        '
        'RenewToolStripMenuItem
        '
        Me.RenewToolStripMenuItem.Name = "RenewToolStripMenuItem"
        Me.RenewToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.RenewToolStripMenuItem.Text = "Renew"
        '
        'OpticalBillingToolStripMenuItem
        '
        Me.OpticalBillingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem18, Me.SaleReportToolStripMenuItem3, Me.DuesReportToolStripMenuItem})
        Me.OpticalBillingToolStripMenuItem.Name = "OpticalBillingToolStripMenuItem"
        Me.OpticalBillingToolStripMenuItem.Size = New System.Drawing.Size(110, 20)
        Me.OpticalBillingToolStripMenuItem.Text = "Optical Billing"
        '
        'NewToolStripMenuItem18
        '
        Me.NewToolStripMenuItem18.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem19, Me.UpdateDeleteToolStripMenuItem15})
        Me.NewToolStripMenuItem18.Name = "NewToolStripMenuItem18"
        Me.NewToolStripMenuItem18.Size = New System.Drawing.Size(181, 22)
        Me.NewToolStripMenuItem18.Text = "Bill Entry / Order"
        '
        'NewToolStripMenuItem19
        '
        Me.NewToolStripMenuItem19.Name = "NewToolStripMenuItem19"
        Me.NewToolStripMenuItem19.Size = New System.Drawing.Size(171, 22)
        Me.NewToolStripMenuItem19.Text = "New"
        '
        'UpdateDeleteToolStripMenuItem15
        '
        Me.UpdateDeleteToolStripMenuItem15.Name = "UpdateDeleteToolStripMenuItem15"
        Me.UpdateDeleteToolStripMenuItem15.Size = New System.Drawing.Size(171, 22)
        Me.UpdateDeleteToolStripMenuItem15.Text = "Update_Delete"
        '
        'SaleReportToolStripMenuItem3
        '
        Me.SaleReportToolStripMenuItem3.Name = "SaleReportToolStripMenuItem3"
        Me.SaleReportToolStripMenuItem3.Size = New System.Drawing.Size(181, 22)
        Me.SaleReportToolStripMenuItem3.Text = "Sale Report"
        '
        'DuesReportToolStripMenuItem
        '
        Me.DuesReportToolStripMenuItem.Name = "DuesReportToolStripMenuItem"
        Me.DuesReportToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.DuesReportToolStripMenuItem.Text = "Dues Report"
        '
        'AccountWorkToolStripMenuItem
        '
        Me.AccountWorkToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpeningCashEntryToolStripMenuItem, Me.ReceiptToolStripMenuItem, Me.VoucherToolStripMenuItem, Me.CountraToolStripMenuItem, Me.JournalToolStripMenuItem, Me.AccountOnlyToolStripMenuItem, Me.QuickAccountingToolStripMenuItem, Me.ManufacToolStripMenuItem, Me.JmsToolStripMenuItem})
        Me.AccountWorkToolStripMenuItem.Name = "AccountWorkToolStripMenuItem"
        Me.AccountWorkToolStripMenuItem.Size = New System.Drawing.Size(109, 20)
        Me.AccountWorkToolStripMenuItem.Text = "Account Work"
        '
        'OpeningCashEntryToolStripMenuItem
        '
        Me.OpeningCashEntryToolStripMenuItem.Name = "OpeningCashEntryToolStripMenuItem"
        Me.OpeningCashEntryToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.OpeningCashEntryToolStripMenuItem.Text = "Daily Opening Cash Entry"
        '
        'ReceiptToolStripMenuItem
        '
        Me.ReceiptToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem4, Me.UpdateDeleteToolStripMenuItem2})
        Me.ReceiptToolStripMenuItem.Name = "ReceiptToolStripMenuItem"
        Me.ReceiptToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.ReceiptToolStripMenuItem.Text = "Receipt"
        '
        'NewToolStripMenuItem4
        '
        Me.NewToolStripMenuItem4.Name = "NewToolStripMenuItem4"
        Me.NewToolStripMenuItem4.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem4.Size = New System.Drawing.Size(171, 22)
        Me.NewToolStripMenuItem4.Text = "New"
        '
        'UpdateDeleteToolStripMenuItem2
        '
        Me.UpdateDeleteToolStripMenuItem2.Name = "UpdateDeleteToolStripMenuItem2"
        Me.UpdateDeleteToolStripMenuItem2.Size = New System.Drawing.Size(171, 22)
        Me.UpdateDeleteToolStripMenuItem2.Text = "Update_Delete"
        '
        'VoucherToolStripMenuItem
        '
        Me.VoucherToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem5, Me.UpdateDeleteToolStripMenuItem3})
        Me.VoucherToolStripMenuItem.Name = "VoucherToolStripMenuItem"
        Me.VoucherToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.VoucherToolStripMenuItem.Text = "Voucher"
        '
        'NewToolStripMenuItem5
        '
        Me.NewToolStripMenuItem5.Name = "NewToolStripMenuItem5"
        Me.NewToolStripMenuItem5.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem5.Size = New System.Drawing.Size(171, 22)
        Me.NewToolStripMenuItem5.Text = "New"
        '
        'UpdateDeleteToolStripMenuItem3
        '
        Me.UpdateDeleteToolStripMenuItem3.Name = "UpdateDeleteToolStripMenuItem3"
        Me.UpdateDeleteToolStripMenuItem3.Size = New System.Drawing.Size(171, 22)
        Me.UpdateDeleteToolStripMenuItem3.Text = "Update_Delete"
        '
        'CountraToolStripMenuItem
        '
        Me.CountraToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem9, Me.UpdateToolStripMenuItem1})
        Me.CountraToolStripMenuItem.Name = "CountraToolStripMenuItem"
        Me.CountraToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.CountraToolStripMenuItem.Text = "Countra"
        '
        'NewToolStripMenuItem9
        '
        Me.NewToolStripMenuItem9.Name = "NewToolStripMenuItem9"
        Me.NewToolStripMenuItem9.Size = New System.Drawing.Size(121, 22)
        Me.NewToolStripMenuItem9.Text = "New"
        '
        'UpdateToolStripMenuItem1
        '
        Me.UpdateToolStripMenuItem1.Name = "UpdateToolStripMenuItem1"
        Me.UpdateToolStripMenuItem1.Size = New System.Drawing.Size(121, 22)
        Me.UpdateToolStripMenuItem1.Text = "Update"
        '
        'JournalToolStripMenuItem
        '
        Me.JournalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EntryToolStripMenuItem7, Me.UpdateDeleteToolStripMenuItem9})
        Me.JournalToolStripMenuItem.Name = "JournalToolStripMenuItem"
        Me.JournalToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.JournalToolStripMenuItem.Text = "Journal"
        '
        'EntryToolStripMenuItem7
        '
        Me.EntryToolStripMenuItem7.Name = "EntryToolStripMenuItem7"
        Me.EntryToolStripMenuItem7.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.J), System.Windows.Forms.Keys)
        Me.EntryToolStripMenuItem7.Size = New System.Drawing.Size(170, 22)
        Me.EntryToolStripMenuItem7.Text = "Entry"
        '
        'UpdateDeleteToolStripMenuItem9
        '
        Me.UpdateDeleteToolStripMenuItem9.Name = "UpdateDeleteToolStripMenuItem9"
        Me.UpdateDeleteToolStripMenuItem9.Size = New System.Drawing.Size(170, 22)
        Me.UpdateDeleteToolStripMenuItem9.Text = "Update & Delete"
        '
        'AccountOnlyToolStripMenuItem
        '
        Me.AccountOnlyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReceiptToolStripMenuItem1, Me.VoucherToolStripMenuItem1, Me.ReportToolStripMenuItem})
        Me.AccountOnlyToolStripMenuItem.Name = "AccountOnlyToolStripMenuItem"
        Me.AccountOnlyToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.AccountOnlyToolStripMenuItem.Text = "Account Only"
        '
        'ReceiptToolStripMenuItem1
        '
        Me.ReceiptToolStripMenuItem1.Name = "ReceiptToolStripMenuItem1"
        Me.ReceiptToolStripMenuItem1.Size = New System.Drawing.Size(129, 22)
        Me.ReceiptToolStripMenuItem1.Text = "Receipt"
        '
        'VoucherToolStripMenuItem1
        '
        Me.VoucherToolStripMenuItem1.Name = "VoucherToolStripMenuItem1"
        Me.VoucherToolStripMenuItem1.Size = New System.Drawing.Size(129, 22)
        Me.VoucherToolStripMenuItem1.Text = "Voucher"
        '
        'ReportToolStripMenuItem
        '
        Me.ReportToolStripMenuItem.Name = "ReportToolStripMenuItem"
        Me.ReportToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.ReportToolStripMenuItem.Text = "Report"
        '
        'QuickAccountingToolStripMenuItem
        '
        Me.QuickAccountingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem23})
        Me.QuickAccountingToolStripMenuItem.Name = "QuickAccountingToolStripMenuItem"
        Me.QuickAccountingToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.QuickAccountingToolStripMenuItem.Text = "Quick Accounting"
        '
        'NewToolStripMenuItem23
        '
        Me.NewToolStripMenuItem23.Name = "NewToolStripMenuItem23"
        Me.NewToolStripMenuItem23.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem23.Size = New System.Drawing.Size(153, 22)
        Me.NewToolStripMenuItem23.Text = "New"
        '
        'ManufacToolStripMenuItem
        '
        Me.ManufacToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetupToolToolStripMenuItem})
        Me.ManufacToolStripMenuItem.Name = "ManufacToolStripMenuItem"
        Me.ManufacToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.ManufacToolStripMenuItem.Text = "Manufacturing Work"
        '
        'SetupToolToolStripMenuItem
        '
        Me.SetupToolToolStripMenuItem.Name = "SetupToolToolStripMenuItem"
        Me.SetupToolToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.SetupToolToolStripMenuItem.Text = "Setup Tool"
        '
        'JmsToolStripMenuItem
        '
        Me.JmsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaleRetailsToolStripMenuItem})
        Me.JmsToolStripMenuItem.Name = "JmsToolStripMenuItem"
        Me.JmsToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.JmsToolStripMenuItem.Text = "Jms"
        '
        'SaleRetailsToolStripMenuItem
        '
        Me.SaleRetailsToolStripMenuItem.Name = "SaleRetailsToolStripMenuItem"
        Me.SaleRetailsToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.SaleRetailsToolStripMenuItem.Text = "Sale Retails"
        '
        'DisplayToolStripMenuItem
        '
        Me.DisplayToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DayBookToolStripMenuItem1, Me.AdminWindowToolStripMenuItem, Me.SaleReportToolStripMenuItem, Me.ToolStripMenuItem5, Me.SaleOrderQuatationReportToolStripMenuItem, Me.PurchaseReportToolStripMenuItem, Me.ReceiptAndVoucherToolStripMenuItem, Me.LedgerToolStripMenuItem, Me.PurOrderReportToolStripMenuItem, Me.StockToolStripMenuItem, Me.ViewOfAccountToolStripMenuItem, Me.ExpiryReportToolStripMenuItem, Me.GoodsAndServiceTaxGstToolStripMenuItem, Me.OutstandingToolStripMenuItem, Me.PersonReportToolStripMenuItem, Me.HqtReportToolStripMenuItem, Me.BusinessChartToolStripMenuItem, Me.BillingCashReportToolStripMenuItem, Me.DailyIncomeExpensesToolStripMenuItem, Me.EwayBillToolStripMenuItem1, Me.ViewOfAccountToolStripMenuItem1})
        Me.DisplayToolStripMenuItem.Name = "DisplayToolStripMenuItem"
        Me.DisplayToolStripMenuItem.Size = New System.Drawing.Size(114, 20)
        Me.DisplayToolStripMenuItem.Text = "Display Report"
        '
        'DayBookToolStripMenuItem1
        '
        Me.DayBookToolStripMenuItem1.Name = "DayBookToolStripMenuItem1"
        Me.DayBookToolStripMenuItem1.Size = New System.Drawing.Size(259, 22)
        Me.DayBookToolStripMenuItem1.Text = "Day Book"
        '
        'AdminWindowToolStripMenuItem
        '
        Me.AdminWindowToolStripMenuItem.Name = "AdminWindowToolStripMenuItem"
        Me.AdminWindowToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.AdminWindowToolStripMenuItem.Text = "Admin Window"
        '
        'SaleReportToolStripMenuItem
        '
        Me.SaleReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PartyAndItemWiseToolStripMenuItem, Me.GroupWiseSaleReportToolStripMenuItem, Me.ProductCompanyGroupWiseSummaryToolStripMenuItem1, Me.ItemGroupWiseSummaryToolStripMenuItem, Me.ToolStripMenuItem2, Me.VanLoadingReportToolStripMenuItem, Me.VToolStripMenuItem, Me.BillWiseWToolStripMenuItem, Me.BillWiseRToolStripMenuItem, Me.HqtWiseSaleWOneByOneToolStripMenuItem, Me.DoctorAndCustoemrRToolStripMenuItem, Me.SeriesWiseToolStripMenuItem})
        Me.SaleReportToolStripMenuItem.Name = "SaleReportToolStripMenuItem"
        Me.SaleReportToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.SaleReportToolStripMenuItem.Text = "Sale Report"
        '
        'PartyAndItemWiseToolStripMenuItem
        '
        Me.PartyAndItemWiseToolStripMenuItem.Name = "PartyAndItemWiseToolStripMenuItem"
        Me.PartyAndItemWiseToolStripMenuItem.Size = New System.Drawing.Size(355, 22)
        Me.PartyAndItemWiseToolStripMenuItem.Text = "Item Wise And Party Wise"
        '
        'GroupWiseSaleReportToolStripMenuItem
        '
        Me.GroupWiseSaleReportToolStripMenuItem.Name = "GroupWiseSaleReportToolStripMenuItem"
        Me.GroupWiseSaleReportToolStripMenuItem.Size = New System.Drawing.Size(355, 22)
        Me.GroupWiseSaleReportToolStripMenuItem.Text = "Item Group Wise Sale Details + Batch"
        '
        'ProductCompanyGroupWiseSummaryToolStripMenuItem1
        '
        Me.ProductCompanyGroupWiseSummaryToolStripMenuItem1.Name = "ProductCompanyGroupWiseSummaryToolStripMenuItem1"
        Me.ProductCompanyGroupWiseSummaryToolStripMenuItem1.Size = New System.Drawing.Size(355, 22)
        Me.ProductCompanyGroupWiseSummaryToolStripMenuItem1.Text = "Product/Company/Group Wise Summary(w)"
        '
        'ItemGroupWiseSummaryToolStripMenuItem
        '
        Me.ItemGroupWiseSummaryToolStripMenuItem.Name = "ItemGroupWiseSummaryToolStripMenuItem"
        Me.ItemGroupWiseSummaryToolStripMenuItem.Size = New System.Drawing.Size(355, 22)
        Me.ItemGroupWiseSummaryToolStripMenuItem.Text = "Item Group Wise Summary"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(355, 22)
        Me.ToolStripMenuItem2.Text = "Party / Product (W)"
        '
        'VanLoadingReportToolStripMenuItem
        '
        Me.VanLoadingReportToolStripMenuItem.Name = "VanLoadingReportToolStripMenuItem"
        Me.VanLoadingReportToolStripMenuItem.Size = New System.Drawing.Size(355, 22)
        Me.VanLoadingReportToolStripMenuItem.Text = "Van Loading Report"
        '
        'VToolStripMenuItem
        '
        Me.VToolStripMenuItem.Name = "VToolStripMenuItem"
        Me.VToolStripMenuItem.Size = New System.Drawing.Size(355, 22)
        Me.VToolStripMenuItem.Text = "Van Loading"
        '
        'BillWiseWToolStripMenuItem
        '
        Me.BillWiseWToolStripMenuItem.Name = "BillWiseWToolStripMenuItem"
        Me.BillWiseWToolStripMenuItem.Size = New System.Drawing.Size(355, 22)
        Me.BillWiseWToolStripMenuItem.Text = "Bill Wise(W)"
        '
        'BillWiseRToolStripMenuItem
        '
        Me.BillWiseRToolStripMenuItem.Name = "BillWiseRToolStripMenuItem"
        Me.BillWiseRToolStripMenuItem.Size = New System.Drawing.Size(355, 22)
        Me.BillWiseRToolStripMenuItem.Text = "Bill Wise(R)"
        '
        'HqtWiseSaleWOneByOneToolStripMenuItem
        '
        Me.HqtWiseSaleWOneByOneToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BillWiseAndPartyWiseToolStripMenuItem})
        Me.HqtWiseSaleWOneByOneToolStripMenuItem.Name = "HqtWiseSaleWOneByOneToolStripMenuItem"
        Me.HqtWiseSaleWOneByOneToolStripMenuItem.Size = New System.Drawing.Size(355, 22)
        Me.HqtWiseSaleWOneByOneToolStripMenuItem.Text = "Hqt Wise Sale(W) "
        '
        'BillWiseAndPartyWiseToolStripMenuItem
        '
        Me.BillWiseAndPartyWiseToolStripMenuItem.Name = "BillWiseAndPartyWiseToolStripMenuItem"
        Me.BillWiseAndPartyWiseToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.BillWiseAndPartyWiseToolStripMenuItem.Text = "Bill Wise And Party Wise"
        '
        'DoctorAndCustoemrRToolStripMenuItem
        '
        Me.DoctorAndCustoemrRToolStripMenuItem.Name = "DoctorAndCustoemrRToolStripMenuItem"
        Me.DoctorAndCustoemrRToolStripMenuItem.Size = New System.Drawing.Size(355, 22)
        Me.DoctorAndCustoemrRToolStripMenuItem.Text = "Doctor / Customer(R)"
        '
        'SeriesWiseToolStripMenuItem
        '
        Me.SeriesWiseToolStripMenuItem.Name = "SeriesWiseToolStripMenuItem"
        Me.SeriesWiseToolStripMenuItem.Size = New System.Drawing.Size(355, 22)
        Me.SeriesWiseToolStripMenuItem.Text = "Series Wise"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(259, 22)
        Me.ToolStripMenuItem5.Text = "Van Loading Report"
        '
        'SaleOrderQuatationReportToolStripMenuItem
        '
        Me.SaleOrderQuatationReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BillWiseWithPartyToolStripMenuItem, Me.ItemWiseWithPartyToolStripMenuItem})
        Me.SaleOrderQuatationReportToolStripMenuItem.Name = "SaleOrderQuatationReportToolStripMenuItem"
        Me.SaleOrderQuatationReportToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.SaleOrderQuatationReportToolStripMenuItem.Text = "Sale Order/Quatation Report"
        '
        'BillWiseWithPartyToolStripMenuItem
        '
        Me.BillWiseWithPartyToolStripMenuItem.Name = "BillWiseWithPartyToolStripMenuItem"
        Me.BillWiseWithPartyToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.BillWiseWithPartyToolStripMenuItem.Text = "Bill Wise With Party"
        '
        'ItemWiseWithPartyToolStripMenuItem
        '
        Me.ItemWiseWithPartyToolStripMenuItem.Name = "ItemWiseWithPartyToolStripMenuItem"
        Me.ItemWiseWithPartyToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ItemWiseWithPartyToolStripMenuItem.Text = "Item Wise With Party"
        '
        'PurchaseReportToolStripMenuItem
        '
        Me.PurchaseReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BillWiseAndSupplierWiseToolStripMenuItem1, Me.ItemWiseAndSupplierWiseToolStripMenuItem, Me.ProductCompanyGroupWiseSummaryToolStripMenuItem, Me.ItemWiseAndDateWisePurStockToolStripMenuItem})
        Me.PurchaseReportToolStripMenuItem.Name = "PurchaseReportToolStripMenuItem"
        Me.PurchaseReportToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.PurchaseReportToolStripMenuItem.Text = "Purchase Report"
        '
        'BillWiseAndSupplierWiseToolStripMenuItem1
        '
        Me.BillWiseAndSupplierWiseToolStripMenuItem1.Name = "BillWiseAndSupplierWiseToolStripMenuItem1"
        Me.BillWiseAndSupplierWiseToolStripMenuItem1.Size = New System.Drawing.Size(376, 22)
        Me.BillWiseAndSupplierWiseToolStripMenuItem1.Text = "Bill Wise And Supplier Wise"
        '
        'ItemWiseAndSupplierWiseToolStripMenuItem
        '
        Me.ItemWiseAndSupplierWiseToolStripMenuItem.Name = "ItemWiseAndSupplierWiseToolStripMenuItem"
        Me.ItemWiseAndSupplierWiseToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.ItemWiseAndSupplierWiseToolStripMenuItem.Text = "Item Wise And Company , Supplier Wise(Batch)"
        '
        'ProductCompanyGroupWiseSummaryToolStripMenuItem
        '
        Me.ProductCompanyGroupWiseSummaryToolStripMenuItem.Name = "ProductCompanyGroupWiseSummaryToolStripMenuItem"
        Me.ProductCompanyGroupWiseSummaryToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.ProductCompanyGroupWiseSummaryToolStripMenuItem.Text = "Product/Company/Group Wise Summary"
        '
        'ItemWiseAndDateWisePurStockToolStripMenuItem
        '
        Me.ItemWiseAndDateWisePurStockToolStripMenuItem.Name = "ItemWiseAndDateWisePurStockToolStripMenuItem"
        Me.ItemWiseAndDateWisePurStockToolStripMenuItem.Size = New System.Drawing.Size(376, 22)
        Me.ItemWiseAndDateWisePurStockToolStripMenuItem.Text = "Item Wise And Date Wise Pur Stock"
        '
        'ReceiptAndVoucherToolStripMenuItem
        '
        Me.ReceiptAndVoucherToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReceiptToolStripMenuItem2, Me.CollectionHeadQuaterWiseToolStripMenuItem, Me.CollectionHeadQuaterWiseSummaryToolStripMenuItem})
        Me.ReceiptAndVoucherToolStripMenuItem.Name = "ReceiptAndVoucherToolStripMenuItem"
        Me.ReceiptAndVoucherToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.ReceiptAndVoucherToolStripMenuItem.Text = "Receipt And Voucher"
        '
        'ReceiptToolStripMenuItem2
        '
        Me.ReceiptToolStripMenuItem2.Name = "ReceiptToolStripMenuItem2"
        Me.ReceiptToolStripMenuItem2.Size = New System.Drawing.Size(345, 22)
        Me.ReceiptToolStripMenuItem2.Text = "Both"
        '
        'CollectionHeadQuaterWiseToolStripMenuItem
        '
        Me.CollectionHeadQuaterWiseToolStripMenuItem.Name = "CollectionHeadQuaterWiseToolStripMenuItem"
        Me.CollectionHeadQuaterWiseToolStripMenuItem.Size = New System.Drawing.Size(345, 22)
        Me.CollectionHeadQuaterWiseToolStripMenuItem.Text = "Collection Head Quater With Party Details"
        '
        'CollectionHeadQuaterWiseSummaryToolStripMenuItem
        '
        Me.CollectionHeadQuaterWiseSummaryToolStripMenuItem.Name = "CollectionHeadQuaterWiseSummaryToolStripMenuItem"
        Me.CollectionHeadQuaterWiseSummaryToolStripMenuItem.Size = New System.Drawing.Size(345, 22)
        Me.CollectionHeadQuaterWiseSummaryToolStripMenuItem.Text = "Collection Head Quater Summary"
        '
        'LedgerToolStripMenuItem
        '
        Me.LedgerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GroupAccountToolStripMenuItem, Me.HqtAccountToolStripMenuItem, Me.PersonAccountToolStripMenuItem, Me.ProToolStripMenuItem, Me.OneByOneLedzerToolStripMenuItem, Me.PatientLegderRetailToolStripMenuItem})
        Me.LedgerToolStripMenuItem.Name = "LedgerToolStripMenuItem"
        Me.LedgerToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.LedgerToolStripMenuItem.Text = "Legder"
        '
        'GroupAccountToolStripMenuItem
        '
        Me.GroupAccountToolStripMenuItem.Name = "GroupAccountToolStripMenuItem"
        Me.GroupAccountToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.GroupAccountToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.GroupAccountToolStripMenuItem.Text = "All Ledger "
        '
        'HqtAccountToolStripMenuItem
        '
        Me.HqtAccountToolStripMenuItem.Name = "HqtAccountToolStripMenuItem"
        Me.HqtAccountToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.HqtAccountToolStripMenuItem.Text = "Area/City Account"
        '
        'PersonAccountToolStripMenuItem
        '
        Me.PersonAccountToolStripMenuItem.Name = "PersonAccountToolStripMenuItem"
        Me.PersonAccountToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.PersonAccountToolStripMenuItem.Text = "Person Account"
        '
        'ProToolStripMenuItem
        '
        Me.ProToolStripMenuItem.Name = "ProToolStripMenuItem"
        Me.ProToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.ProToolStripMenuItem.Text = "Item/Product Account"
        '
        'OneByOneLedzerToolStripMenuItem
        '
        Me.OneByOneLedzerToolStripMenuItem.Name = "OneByOneLedzerToolStripMenuItem"
        Me.OneByOneLedzerToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.OneByOneLedzerToolStripMenuItem.Text = "Mini Statment"
        '
        'PatientLegderRetailToolStripMenuItem
        '
        Me.PatientLegderRetailToolStripMenuItem.Name = "PatientLegderRetailToolStripMenuItem"
        Me.PatientLegderRetailToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.PatientLegderRetailToolStripMenuItem.Text = "Patient Legder Retail"
        '
        'PurOrderReportToolStripMenuItem
        '
        Me.PurOrderReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemWiseWithSupploerToolStripMenuItem})
        Me.PurOrderReportToolStripMenuItem.Name = "PurOrderReportToolStripMenuItem"
        Me.PurOrderReportToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.PurOrderReportToolStripMenuItem.Text = "Pur Order Report"
        '
        'ItemWiseWithSupploerToolStripMenuItem
        '
        Me.ItemWiseWithSupploerToolStripMenuItem.Name = "ItemWiseWithSupploerToolStripMenuItem"
        Me.ItemWiseWithSupploerToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.ItemWiseWithSupploerToolStripMenuItem.Text = "Item Wise With Supplier"
        '
        'StockToolStripMenuItem
        '
        Me.StockToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentStockToolStripMenuItem, Me.CurrentToolStripMenuItem, Me.StockValueBatchWiseToolStripMenuItem, Me.StockValueBatchWise2025NewToolStripMenuItem, Me.StockStatmentToolStripMenuItem1, Me.StockStatmentToolStripMenuItem, Me.StockStatmentDateWiseToolStripMenuItem, Me.StockValueRateWiseToolStripMenuItem, Me.MinimamQtyReportToolStripMenuItem, Me.NonMovingDumpStockToolStripMenuItem, Me.PriceListToolStripMenuItem, Me.GodownBranchReportToolStripMenuItem})
        Me.StockToolStripMenuItem.Name = "StockToolStripMenuItem"
        Me.StockToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.StockToolStripMenuItem.Text = "Stock "
        '
        'CurrentStockToolStripMenuItem
        '
        Me.CurrentStockToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RetailToolStripMenuItem, Me.WhosaleToolStripMenuItem})
        Me.CurrentStockToolStripMenuItem.Name = "CurrentStockToolStripMenuItem"
        Me.CurrentStockToolStripMenuItem.Size = New System.Drawing.Size(431, 22)
        Me.CurrentStockToolStripMenuItem.Text = "Current Stock Short"
        '
        'RetailToolStripMenuItem
        '
        Me.RetailToolStripMenuItem.Name = "RetailToolStripMenuItem"
        Me.RetailToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.RetailToolStripMenuItem.Text = "Retail"
        '
        'WhosaleToolStripMenuItem
        '
        Me.WhosaleToolStripMenuItem.Name = "WhosaleToolStripMenuItem"
        Me.WhosaleToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.WhosaleToolStripMenuItem.Text = "Whosale"
        '
        'CurrentToolStripMenuItem
        '
        Me.CurrentToolStripMenuItem.Name = "CurrentToolStripMenuItem"
        Me.CurrentToolStripMenuItem.Size = New System.Drawing.Size(431, 22)
        Me.CurrentToolStripMenuItem.Text = "StockValue Batch Wise(All,Company,Group Wise,Tax%)"
        '
        'StockValueBatchWiseToolStripMenuItem
        '
        Me.StockValueBatchWiseToolStripMenuItem.Name = "StockValueBatchWiseToolStripMenuItem"
        Me.StockValueBatchWiseToolStripMenuItem.Size = New System.Drawing.Size(431, 22)
        Me.StockValueBatchWiseToolStripMenuItem.Text = "Stock Value Batch Wise(2023)"
        '
        'StockValueBatchWise2025NewToolStripMenuItem
        '
        Me.StockValueBatchWise2025NewToolStripMenuItem.Name = "StockValueBatchWise2025NewToolStripMenuItem"
        Me.StockValueBatchWise2025NewToolStripMenuItem.Size = New System.Drawing.Size(431, 22)
        Me.StockValueBatchWise2025NewToolStripMenuItem.Text = "Stock Value Batch Wise(2025) new"
        '
        'StockStatmentToolStripMenuItem1
        '
        Me.StockStatmentToolStripMenuItem1.Name = "StockStatmentToolStripMenuItem1"
        Me.StockStatmentToolStripMenuItem1.Size = New System.Drawing.Size(431, 22)
        Me.StockStatmentToolStripMenuItem1.Text = "Stock Statment 2023"
        '
        'StockStatmentToolStripMenuItem
        '
        Me.StockStatmentToolStripMenuItem.Name = "StockStatmentToolStripMenuItem"
        Me.StockStatmentToolStripMenuItem.Size = New System.Drawing.Size(431, 22)
        Me.StockStatmentToolStripMenuItem.Text = "Stock Statment (Qty - Looss)"
        '
        'StockStatmentDateWiseToolStripMenuItem
        '
        Me.StockStatmentDateWiseToolStripMenuItem.Name = "StockStatmentDateWiseToolStripMenuItem"
        Me.StockStatmentDateWiseToolStripMenuItem.Size = New System.Drawing.Size(431, 22)
        Me.StockStatmentDateWiseToolStripMenuItem.Text = "Stock Statment (With Opp Date Wise)"
        '
        'StockValueRateWiseToolStripMenuItem
        '
        Me.StockValueRateWiseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WithBatchToolStripMenuItem, Me.WithoutBatchToolStripMenuItem})
        Me.StockValueRateWiseToolStripMenuItem.Name = "StockValueRateWiseToolStripMenuItem"
        Me.StockValueRateWiseToolStripMenuItem.Size = New System.Drawing.Size(431, 22)
        Me.StockValueRateWiseToolStripMenuItem.Text = "Stock Value Rate Wise"
        '
        'WithBatchToolStripMenuItem
        '
        Me.WithBatchToolStripMenuItem.Name = "WithBatchToolStripMenuItem"
        Me.WithBatchToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.WithBatchToolStripMenuItem.Text = "With Batch(w)"
        '
        'WithoutBatchToolStripMenuItem
        '
        Me.WithoutBatchToolStripMenuItem.Name = "WithoutBatchToolStripMenuItem"
        Me.WithoutBatchToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.WithoutBatchToolStripMenuItem.Text = "Without Batch(w)"
        '
        'MinimamQtyReportToolStripMenuItem
        '
        Me.MinimamQtyReportToolStripMenuItem.Name = "MinimamQtyReportToolStripMenuItem"
        Me.MinimamQtyReportToolStripMenuItem.Size = New System.Drawing.Size(431, 22)
        Me.MinimamQtyReportToolStripMenuItem.Text = "Minimam Qty Report"
        '
        'NonMovingDumpStockToolStripMenuItem
        '
        Me.NonMovingDumpStockToolStripMenuItem.Name = "NonMovingDumpStockToolStripMenuItem"
        Me.NonMovingDumpStockToolStripMenuItem.Size = New System.Drawing.Size(431, 22)
        Me.NonMovingDumpStockToolStripMenuItem.Text = "Non Moving / Dump Stock"
        '
        'PriceListToolStripMenuItem
        '
        Me.PriceListToolStripMenuItem.Name = "PriceListToolStripMenuItem"
        Me.PriceListToolStripMenuItem.Size = New System.Drawing.Size(431, 22)
        Me.PriceListToolStripMenuItem.Text = "Price List"
        '
        'GodownBranchReportToolStripMenuItem
        '
        Me.GodownBranchReportToolStripMenuItem.Name = "GodownBranchReportToolStripMenuItem"
        Me.GodownBranchReportToolStripMenuItem.Size = New System.Drawing.Size(431, 22)
        Me.GodownBranchReportToolStripMenuItem.Text = "Godown/Branch Report"
    End Sub

End Class
