Partial Class homepage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        '
        'OpeningStockToolStripMenuItem
        '
        Me.OpeningStockToolStripMenuItem.Size = New System.Drawing.Size(339, 22)
        Me.OpeningStockToolStripMenuItem.Text = "Opening Stock"
        '
        'AdviceMedicineTimeTableToolStripMenuItem
        '
        Me.AdviceMedicineTimeTableToolStripMenuItem.Name = "AdviceMedicineTimeTableToolStripMenuItem"
        Me.AdviceMedicineTimeTableToolStripMenuItem.Size = New System.Drawing.Size(339, 22)
        Me.AdviceMedicineTimeTableToolStripMenuItem.Text = "Advice Medicine Time Table"
        '
        'OpdAdviceMedicineAutoSetToolStripMenuItem
        '
        Me.OpdAdviceMedicineAutoSetToolStripMenuItem.Font = New System.Drawing.Font("Arial Rounded MT Bold", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpdAdviceMedicineAutoSetToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OpdAdviceMedicineAutoSetToolStripMenuItem.Name = "OpdAdviceMedicineAutoSetToolStripMenuItem"
        Me.OpdAdviceMedicineAutoSetToolStripMenuItem.Size = New System.Drawing.Size(339, 22)
        Me.OpdAdviceMedicineAutoSetToolStripMenuItem.Text = "opd Advice Medicine Auto Set"
        '
        'OpdAdviceTestToolStripMenuItem
        '
        Me.OpdAdviceTestToolStripMenuItem.Font = New System.Drawing.Font("Arial Rounded MT Bold", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpdAdviceTestToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OpdAdviceTestToolStripMenuItem.Name = "OpdAdviceTestToolStripMenuItem"
        Me.OpdAdviceTestToolStripMenuItem.Size = New System.Drawing.Size(339, 22)
        Me.OpdAdviceTestToolStripMenuItem.Text = "opd Advice Test Auto Set"
        '
        'AdviceMedicineQtyMasterToolStripMenuItem
        '
        Me.AdviceMedicineQtyMasterToolStripMenuItem.Name = "AdviceMedicineQtyMasterToolStripMenuItem"
        Me.AdviceMedicineQtyMasterToolStripMenuItem.Size = New System.Drawing.Size(339, 22)
        Me.AdviceMedicineQtyMasterToolStripMenuItem.Text = "Advice Medicine Qty Master"
        '
        'AdviceMedicineSetupToolStripMenuItem
        '
        Me.AdviceMedicineSetupToolStripMenuItem.Name = "AdviceMedicineSetupToolStripMenuItem"
        Me.AdviceMedicineSetupToolStripMenuItem.Size = New System.Drawing.Size(339, 22)
        Me.AdviceMedicineSetupToolStripMenuItem.Text = "Advice Medicine Setup(Data Gride Line)"
        '
        'AdviceMedicineSetupTreatmentGivenToolStripMenuItem
        '
        Me.AdviceMedicineSetupTreatmentGivenToolStripMenuItem.Name = "AdviceMedicineSetupTreatmentGivenToolStripMenuItem"
        Me.AdviceMedicineSetupTreatmentGivenToolStripMenuItem.Size = New System.Drawing.Size(339, 22)
        Me.AdviceMedicineSetupTreatmentGivenToolStripMenuItem.Text = "Advice Medicine Setup(Treatment Given)"
        '
        'DischargeSummaryToolStripMenuItem1
        '
        Me.DischargeSummaryToolStripMenuItem1.Name = "DischargeSummaryToolStripMenuItem1"
        Me.DischargeSummaryToolStripMenuItem1.Size = New System.Drawing.Size(339, 22)
        Me.DischargeSummaryToolStripMenuItem1.Text = "Discharge Summary (Defult Medicine )"
        '
        'BarcodePrintingToolStripMenuItem
        '
        Me.BarcodePrintingToolStripMenuItem.Name = "BarcodePrintingToolStripMenuItem"
        Me.BarcodePrintingToolStripMenuItem.Size = New System.Drawing.Size(339, 22)
        Me.BarcodePrintingToolStripMenuItem.Text = "Barcode Printing"
        '
        'HsnAndGstUpdateToolStripMenuItem
        '
        Me.HsnAndGstUpdateToolStripMenuItem.Name = "HsnAndGstUpdateToolStripMenuItem"
        Me.HsnAndGstUpdateToolStripMenuItem.Size = New System.Drawing.Size(339, 22)
        Me.HsnAndGstUpdateToolStripMenuItem.Text = "Hsn And Gst% Update"
        '
        'SettingToolStripMenuItem3
        '
        Me.SettingToolStripMenuItem3.Name = "SettingToolStripMenuItem3"
        Me.SettingToolStripMenuItem3.Size = New System.Drawing.Size(417, 22)
        Me.SettingToolStripMenuItem3.Text = "Setting...."
        '
        'ReceptionCounterToolStripMenuItem
        '
        Me.ReceptionCounterToolStripMenuItem.Name = "ReceptionCounterToolStripMenuItem"
        Me.ReceptionCounterToolStripMenuItem.Size = New System.Drawing.Size(417, 22)
        Me.ReceptionCounterToolStripMenuItem.Text = "Reception Counter"
        '
        'InvoiceBillFoToolStripMenuItem
        '
        Me.InvoiceBillFoToolStripMenuItem.Name = "InvoiceBillFoToolStripMenuItem"
        Me.InvoiceBillFoToolStripMenuItem.Size = New System.Drawing.Size(417, 22)
        Me.InvoiceBillFoToolStripMenuItem.Text = "Invoice Bill Format"
        '
        'SettingToolStripMenuItem4
        '
        Me.SettingToolStripMenuItem4.Name = "SettingToolStripMenuItem4"
        Me.SettingToolStripMenuItem4.Size = New System.Drawing.Size(417, 22)
        Me.SettingToolStripMenuItem4.Text = "Setting ....."
        '
        'ServiceTaxToolStripMenuItem
        '
        Me.ServiceTaxToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.EditAndDeleteToolStripMenuItem2})
        Me.ServiceTaxToolStripMenuItem.Name = "ServiceTaxToolStripMenuItem"
        Me.ServiceTaxToolStripMenuItem.Size = New System.Drawing.Size(417, 22)
        Me.ServiceTaxToolStripMenuItem.Text = "Service Tax"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'EditAndDeleteToolStripMenuItem2
        '
        Me.EditAndDeleteToolStripMenuItem2.Name = "EditAndDeleteToolStripMenuItem2"
        Me.EditAndDeleteToolStripMenuItem2.Size = New System.Drawing.Size(174, 22)
        Me.EditAndDeleteToolStripMenuItem2.Text = "Edit And Delete"
        '
        'ReToolStripMenuItem
        '
        Me.ReToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AppointmentToolStripMenuItem, Me.NumberOrRegistrationBookingToolStripMenuItem, Me.NewRegistrationToolStripMenuItem, Me.QRPrintFindToolStripMenuItem, Me.DigitalDashBoardToolStripMenuItem})
        Me.ReToolStripMenuItem.Name = "ReToolStripMenuItem"
        Me.ReToolStripMenuItem.Size = New System.Drawing.Size(85, 20)
        Me.ReToolStripMenuItem.Text = "Reception"
        '
        'AppointmentToolStripMenuItem
        '
        Me.AppointmentToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EntryToolStripMenuItem, Me.ReportAndUpdateToolStripMenuItem})
        Me.AppointmentToolStripMenuItem.Name = "AppointmentToolStripMenuItem"
        Me.AppointmentToolStripMenuItem.Size = New System.Drawing.Size(281, 22)
        Me.AppointmentToolStripMenuItem.Text = "Appointment "
        '
        'EntryToolStripMenuItem
        '
        Me.EntryToolStripMenuItem.Name = "EntryToolStripMenuItem"
        Me.EntryToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.EntryToolStripMenuItem.Text = "Entry"
        '
        'ReportAndUpdateToolStripMenuItem
        '
        Me.ReportAndUpdateToolStripMenuItem.Name = "ReportAndUpdateToolStripMenuItem"
        Me.ReportAndUpdateToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.ReportAndUpdateToolStripMenuItem.Text = "Report And Update"
        '
        'NumberOrRegistrationBookingToolStripMenuItem
        '
        Me.NumberOrRegistrationBookingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem6, Me.ReportUpdateToolStripMenuItem})
        Me.NumberOrRegistrationBookingToolStripMenuItem.Name = "NumberOrRegistrationBookingToolStripMenuItem"
        Me.NumberOrRegistrationBookingToolStripMenuItem.Size = New System.Drawing.Size(281, 22)
        Me.NumberOrRegistrationBookingToolStripMenuItem.Text = "Number or Registration Booking"
        '
        'NewToolStripMenuItem6
        '
        Me.NewToolStripMenuItem6.Name = "NewToolStripMenuItem6"
        Me.NewToolStripMenuItem6.Size = New System.Drawing.Size(178, 22)
        Me.NewToolStripMenuItem6.Text = "New"
        '
        'ReportUpdateToolStripMenuItem
        '
        Me.ReportUpdateToolStripMenuItem.Name = "ReportUpdateToolStripMenuItem"
        Me.ReportUpdateToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ReportUpdateToolStripMenuItem.Text = "Report _ Update"
        '
        'AccountsToolStripMenuItem1
        '
        Me.AccountsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReceiptsToolStripMenuItem, Me.DonectionReceiptEntryToolStripMenuItem, Me.VoucherEntryToolStripMenuItem, Me.RefundToolStripMenuItem, Me.RiskBondToolStripMenuItem, Me.ODSlipToolStripMenuItem, Me.OpticalBillToolStripMenuItem, Me.MedicineAccountToolStripMenuItem, Me.PaToolStripMenuItem, Me.ReceiptSampleEntryToolStripMenuItem, Me.CoToolStripMenuItem, Me.PatientDocumentToolStripMenuItem, Me.JournalToolStripMenuItem, Me.ReprintToolStripMenuItem1, Me.QuatationEntryToolStripMenuItem})
        Me.AccountsToolStripMenuItem1.Name = "AccountsToolStripMenuItem1"
        Me.AccountsToolStripMenuItem1.Size = New System.Drawing.Size(80, 20)
        Me.AccountsToolStripMenuItem1.Text = "Accounts"
        '
        'ReceiptsToolStripMenuItem
        '
        Me.ReceiptsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem14, Me.RePrintToolStripMenuItem, Me.VideoLinkToolStripMenuItem3, Me.ReceiptSampleEntryToolStripMenuItem1, Me.UpdateDeleteToolStripMenuItem1})
        Me.ReceiptsToolStripMenuItem.Name = "ReceiptsToolStripMenuItem"
        Me.ReceiptsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.ReceiptsToolStripMenuItem.ShowShortcutKeys = False
        Me.ReceiptsToolStripMenuItem.Size = New System.Drawing.Size(252, 24)
        Me.ReceiptsToolStripMenuItem.Text = "Receipts"
        '
        'NewToolStripMenuItem14
        '
        Me.NewToolStripMenuItem14.Name = "NewToolStripMenuItem14"
        Me.NewToolStripMenuItem14.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem14.Size = New System.Drawing.Size(200, 22)
        Me.NewToolStripMenuItem14.Text = "New"
        '
        'RePrintToolStripMenuItem
        '
        Me.RePrintToolStripMenuItem.Name = "RePrintToolStripMenuItem"
        Me.RePrintToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.RePrintToolStripMenuItem.Text = "Re-Print"
        '
        'VideoLinkToolStripMenuItem3
        '
        Me.VideoLinkToolStripMenuItem3.Name = "VideoLinkToolStripMenuItem3"
        Me.VideoLinkToolStripMenuItem3.Size = New System.Drawing.Size(200, 22)
        Me.VideoLinkToolStripMenuItem3.Text = "Video Link"
        '
        'ReceiptSampleEntryToolStripMenuItem1
        '
        Me.ReceiptSampleEntryToolStripMenuItem1.Name = "ReceiptSampleEntryToolStripMenuItem1"
        Me.ReceiptSampleEntryToolStripMenuItem1.Size = New System.Drawing.Size(200, 22)
        Me.ReceiptSampleEntryToolStripMenuItem1.Text = "Receipt(Erp)"
        '
        'UpdateDeleteToolStripMenuItem1
        '
        Me.UpdateDeleteToolStripMenuItem1.Name = "UpdateDeleteToolStripMenuItem1"
        Me.UpdateDeleteToolStripMenuItem1.Size = New System.Drawing.Size(200, 22)
        Me.UpdateDeleteToolStripMenuItem1.Text = "Update Delete(Erp)"
        '
        'DonectionReceiptEntryToolStripMenuItem
        '
        Me.DonectionReceiptEntryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem21})
        Me.DonectionReceiptEntryToolStripMenuItem.Font = New System.Drawing.Font("Arial Rounded MT Bold", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DonectionReceiptEntryToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.DonectionReceiptEntryToolStripMenuItem.Name = "DonectionReceiptEntryToolStripMenuItem"
        Me.DonectionReceiptEntryToolStripMenuItem.Size = New System.Drawing.Size(252, 24)
        Me.DonectionReceiptEntryToolStripMenuItem.Text = "Donaction Receipt Entry"
        '
        'NewToolStripMenuItem21
        '
        Me.NewToolStripMenuItem21.Name = "NewToolStripMenuItem21"
        Me.NewToolStripMenuItem21.Size = New System.Drawing.Size(108, 22)
        Me.NewToolStripMenuItem21.Text = "New"
        '
        'VoucherEntryToolStripMenuItem
        '
        Me.VoucherEntryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem8, Me.VoucherReportUpdateToolStripMenuItem, Me.VideoLinkToolStripMenuItem4})
        Me.VoucherEntryToolStripMenuItem.Name = "VoucherEntryToolStripMenuItem"
        Me.VoucherEntryToolStripMenuItem.Size = New System.Drawing.Size(252, 24)
        Me.VoucherEntryToolStripMenuItem.Text = "Voucher Entry"
        '
        'NewToolStripMenuItem8
        '
        Me.NewToolStripMenuItem8.Name = "NewToolStripMenuItem8"
        Me.NewToolStripMenuItem8.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem8.Size = New System.Drawing.Size(170, 22)
        Me.NewToolStripMenuItem8.Text = "New"
        '
        'VoucherReportUpdateToolStripMenuItem
        '
        Me.VoucherReportUpdateToolStripMenuItem.Name = "VoucherReportUpdateToolStripMenuItem"
        Me.VoucherReportUpdateToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.VoucherReportUpdateToolStripMenuItem.Text = "Update & Delete"
        '
        'VideoLinkToolStripMenuItem4
        '
        Me.VideoLinkToolStripMenuItem4.Name = "VideoLinkToolStripMenuItem4"
        Me.VideoLinkToolStripMenuItem4.Size = New System.Drawing.Size(170, 22)
        Me.VideoLinkToolStripMenuItem4.Text = "Video Link"
        '
        'RefundToolStripMenuItem
        '
        Me.RefundToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem18, Me.UpdateToolStripMenuItem5})
        Me.RefundToolStripMenuItem.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.75!, CType((System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefundToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.RefundToolStripMenuItem.Name = "RefundToolStripMenuItem"
        Me.RefundToolStripMenuItem.Size = New System.Drawing.Size(252, 24)
        Me.RefundToolStripMenuItem.Text = "Refund Voucher"
        '
        'NewToolStripMenuItem18
        '
        Me.NewToolStripMenuItem18.Name = "NewToolStripMenuItem18"
        Me.NewToolStripMenuItem18.Size = New System.Drawing.Size(139, 24)
        Me.NewToolStripMenuItem18.Text = "New"
        '
        'UpdateToolStripMenuItem5
        '
        Me.UpdateToolStripMenuItem5.Name = "UpdateToolStripMenuItem5"
        Me.UpdateToolStripMenuItem5.Size = New System.Drawing.Size(139, 24)
        Me.UpdateToolStripMenuItem5.Text = "Update"
        '
        'RiskBondToolStripMenuItem
        '
        Me.RiskBondToolStripMenuItem.Name = "RiskBondToolStripMenuItem"
        Me.RiskBondToolStripMenuItem.Size = New System.Drawing.Size(252, 24)
        Me.RiskBondToolStripMenuItem.Text = "Risk Bond"
        '
        'ODSlipToolStripMenuItem
        '
        Me.ODSlipToolStripMenuItem.Name = "ODSlipToolStripMenuItem"
        Me.ODSlipToolStripMenuItem.Size = New System.Drawing.Size(252, 24)
        Me.ODSlipToolStripMenuItem.Text = "OD Slip"
        '
        'OpticalBillToolStripMenuItem
        '
        Me.OpticalBillToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaleOrderToolStripMenuItem, Me.UpdateToolStripMenuItem6, Me.SaleReportToolStripMenuItem1, Me.DuesReportToolStripMenuItem})
        Me.OpticalBillToolStripMenuItem.Name = "OpticalBillToolStripMenuItem"
        Me.OpticalBillToolStripMenuItem.Size = New System.Drawing.Size(252, 24)
        Me.OpticalBillToolStripMenuItem.Text = "Optiocal Bill Entry / Order"
        '
        'SaleOrderToolStripMenuItem
        '
        Me.SaleOrderToolStripMenuItem.Name = "SaleOrderToolStripMenuItem"
        Me.SaleOrderToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.SaleOrderToolStripMenuItem.Text = "New"
        '
        'UpdateToolStripMenuItem6
        '
        Me.UpdateToolStripMenuItem6.Name = "UpdateToolStripMenuItem6"
        Me.UpdateToolStripMenuItem6.Size = New System.Drawing.Size(154, 22)
        Me.UpdateToolStripMenuItem6.Text = "Update"
        '
        'SaleReportToolStripMenuItem1
        '
        Me.SaleReportToolStripMenuItem1.Name = "SaleReportToolStripMenuItem1"
        Me.SaleReportToolStripMenuItem1.Size = New System.Drawing.Size(154, 22)
        Me.SaleReportToolStripMenuItem1.Text = "Sale Report"
        '
        'DuesReportToolStripMenuItem
        '
        Me.DuesReportToolStripMenuItem.Name = "DuesReportToolStripMenuItem"
        Me.DuesReportToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.DuesReportToolStripMenuItem.Text = "Dues Report"
        '
        'MedicineAccountToolStripMenuItem
        '
        Me.MedicineAccountToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaleToolStripMenuItem1, Me.StockOutToolStripMenuItem, Me.CreditNoteToolStripMenuItem1, Me.PurchaseToolStripMenuItem, Me.PurchaseReturnToolStripMenuItem, Me.PaymentToolStripMenuItem, Me.ReportToolStripMenuItem2, Me.MaintainDatabaseToolStripMenuItem, Me.StockToolStripMenuItem})
        Me.MedicineAccountToolStripMenuItem.Name = "MedicineAccountToolStripMenuItem"
        Me.MedicineAccountToolStripMenuItem.Size = New System.Drawing.Size(252, 24)
        Me.MedicineAccountToolStripMenuItem.Text = "Medicine Account"
        '
        'SaleToolStripMenuItem1
        '
        Me.SaleToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem1, Me.ModiyToolStripMenuItem})
        Me.SaleToolStripMenuItem1.Name = "SaleToolStripMenuItem1"
        Me.SaleToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.SaleToolStripMenuItem1.Text = "Sale"
        '
        'NewToolStripMenuItem1
        '
        Me.NewToolStripMenuItem1.Name = "NewToolStripMenuItem1"
        Me.NewToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem1.Size = New System.Drawing.Size(201, 22)
        Me.NewToolStripMenuItem1.Text = "New"
        '
        'ModiyToolStripMenuItem
        '
        Me.ModiyToolStripMenuItem.Name = "ModiyToolStripMenuItem"
        Me.ModiyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.ModiyToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ModiyToolStripMenuItem.Text = "Sale Report"
        '
        'StockOutToolStripMenuItem
        '
        Me.StockOutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem22, Me.UpdateDeleteToolStripMenuItem4})
        Me.StockOutToolStripMenuItem.Name = "StockOutToolStripMenuItem"
        Me.StockOutToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.StockOutToolStripMenuItem.Text = "Stock Out"
        '
        'NewToolStripMenuItem22
        '
        Me.NewToolStripMenuItem22.Name = "NewToolStripMenuItem22"
        Me.NewToolStripMenuItem22.Size = New System.Drawing.Size(170, 22)
        Me.NewToolStripMenuItem22.Text = "New"
        '
        'UpdateDeleteToolStripMenuItem4
        '
        Me.UpdateDeleteToolStripMenuItem4.Name = "UpdateDeleteToolStripMenuItem4"
        Me.UpdateDeleteToolStripMenuItem4.Size = New System.Drawing.Size(170, 22)
        Me.UpdateDeleteToolStripMenuItem4.Text = "Update & Delete"
        '
        'CreditNoteToolStripMenuItem1
        '
        Me.CreditNoteToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem4, Me.CreditNoteReportToolStripMenuItem})
        Me.CreditNoteToolStripMenuItem1.Name = "CreditNoteToolStripMenuItem1"
        Me.CreditNoteToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.CreditNoteToolStripMenuItem1.Text = "Sale Return"
        '
        'NewToolStripMenuItem4
        '
        Me.NewToolStripMenuItem4.Name = "NewToolStripMenuItem4"
        Me.NewToolStripMenuItem4.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem4.Size = New System.Drawing.Size(197, 22)
        Me.NewToolStripMenuItem4.Text = "New"
        '
        'CreditNoteReportToolStripMenuItem
        '
        Me.CreditNoteReportToolStripMenuItem.Name = "CreditNoteReportToolStripMenuItem"
        Me.CreditNoteReportToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.CreditNoteReportToolStripMenuItem.Text = "Sale Return Report"
        '
        'PurchaseToolStripMenuItem
        '
        Me.PurchaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem2, Me.PurReportToolStripMenuItem})
        Me.PurchaseToolStripMenuItem.Name = "PurchaseToolStripMenuItem"
        Me.PurchaseToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.PurchaseToolStripMenuItem.Text = "Purchase"
        '
        'NewToolStripMenuItem2
        '
        Me.NewToolStripMenuItem2.Name = "NewToolStripMenuItem2"
        Me.NewToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.NewToolStripMenuItem2.Text = "New"
        '
        'PurReportToolStripMenuItem
        '
        Me.PurReportToolStripMenuItem.Name = "PurReportToolStripMenuItem"
        Me.PurReportToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PurReportToolStripMenuItem.Text = "Pur Report"
        '
        'PurchaseReturnToolStripMenuItem
        '
        Me.PurchaseReturnToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem5, Me.UpdateToolStripMenuItem1})
        Me.PurchaseReturnToolStripMenuItem.Name = "PurchaseReturnToolStripMenuItem"
        Me.PurchaseReturnToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.PurchaseReturnToolStripMenuItem.Text = "Purchase Return"
        '
        'NewToolStripMenuItem5
        '
        Me.NewToolStripMenuItem5.Name = "NewToolStripMenuItem5"
        Me.NewToolStripMenuItem5.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem5.Size = New System.Drawing.Size(230, 22)
        Me.NewToolStripMenuItem5.Text = "New"
        '
        'UpdateToolStripMenuItem1
        '
        Me.UpdateToolStripMenuItem1.Name = "UpdateToolStripMenuItem1"
        Me.UpdateToolStripMenuItem1.Size = New System.Drawing.Size(230, 22)
        Me.UpdateToolStripMenuItem1.Text = "Purchase Return Report"
        '
        'PaymentToolStripMenuItem
        '
        Me.PaymentToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReceiptToolStripMenuItem1, Me.VoucherToolStripMenuItem1, Me.CountraToolStripMenuItem, Me.PaymentUpdateToolStripMenuItem})
        Me.PaymentToolStripMenuItem.Name = "PaymentToolStripMenuItem"
        Me.PaymentToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.PaymentToolStripMenuItem.Text = "Payment"
        '
        'ReceiptToolStripMenuItem1
        '
        Me.ReceiptToolStripMenuItem1.Name = "ReceiptToolStripMenuItem1"
        Me.ReceiptToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.ReceiptToolStripMenuItem1.Text = "Receipt"
        '
        'VoucherToolStripMenuItem1
        '
        Me.VoucherToolStripMenuItem1.Name = "VoucherToolStripMenuItem1"
        Me.VoucherToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.VoucherToolStripMenuItem1.Text = "Voucher"
        '
        'CountraToolStripMenuItem
        '
        Me.CountraToolStripMenuItem.Name = "CountraToolStripMenuItem"
        Me.CountraToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.CountraToolStripMenuItem.Text = "Countra"
        '
        'PaymentUpdateToolStripMenuItem
        '
        Me.PaymentUpdateToolStripMenuItem.Name = "PaymentUpdateToolStripMenuItem"
        Me.PaymentUpdateToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.PaymentUpdateToolStripMenuItem.Text = "Payment Update"
        '
        'ReportToolStripMenuItem2
        '
        Me.ReportToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DayBookToolStripMenuItem1, Me.SaleReportToolStripMenuItem, Me.PurReportToolStripMenuItem1, Me.ProductHistoryToolStripMenuItem, Me.LedzerToolStripMenuItem})
        Me.ReportToolStripMenuItem2.Name = "ReportToolStripMenuItem2"
        Me.ReportToolStripMenuItem2.Size = New System.Drawing.Size(195, 22)
        Me.ReportToolStripMenuItem2.Text = "Report"
        '
        'DayBookToolStripMenuItem1
        '
        Me.DayBookToolStripMenuItem1.Name = "DayBookToolStripMenuItem1"
        Me.DayBookToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.DayBookToolStripMenuItem1.Text = "Day Book"
        '
        'SaleReportToolStripMenuItem
        '
        Me.SaleReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BillWiseToolStripMenuItem1})
        Me.SaleReportToolStripMenuItem.Name = "SaleReportToolStripMenuItem"
        Me.SaleReportToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.SaleReportToolStripMenuItem.Text = "Sale Report"
        '
        'BillWiseToolStripMenuItem1
        '
        Me.BillWiseToolStripMenuItem1.Name = "BillWiseToolStripMenuItem1"
        Me.BillWiseToolStripMenuItem1.Size = New System.Drawing.Size(129, 22)
        Me.BillWiseToolStripMenuItem1.Text = "Bill Wise"
        '
        'PurReportToolStripMenuItem1
        '
        Me.PurReportToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BillWiseToolStripMenuItem})
        Me.PurReportToolStripMenuItem1.Name = "PurReportToolStripMenuItem1"
        Me.PurReportToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.PurReportToolStripMenuItem1.Text = "Pur Report"
        '
        'BillWiseToolStripMenuItem
        '
        Me.BillWiseToolStripMenuItem.Name = "BillWiseToolStripMenuItem"
        Me.BillWiseToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.BillWiseToolStripMenuItem.Text = "Bill Wise"
        '
        'ProductHistoryToolStripMenuItem
        '
        Me.ProductHistoryToolStripMenuItem.Name = "ProductHistoryToolStripMenuItem"
        Me.ProductHistoryToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.ProductHistoryToolStripMenuItem.Text = "Product History"
        '
        'LedzerToolStripMenuItem
        '
        Me.LedzerToolStripMenuItem.Name = "LedzerToolStripMenuItem"
        Me.LedzerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LedzerToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.LedzerToolStripMenuItem.Text = "Ledzer"
        '
        'MaintainDatabaseToolStripMenuItem
        '
        Me.MaintainDatabaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllToolStripMenuItem, Me.BalanceToolStripMenuItem})
        Me.MaintainDatabaseToolStripMenuItem.Name = "MaintainDatabaseToolStripMenuItem"
        Me.MaintainDatabaseToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.MaintainDatabaseToolStripMenuItem.Text = "Maintain Database"
        '
        'AllToolStripMenuItem
        '
        Me.AllToolStripMenuItem.Name = "AllToolStripMenuItem"
        Me.AllToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.AllToolStripMenuItem.Text = "Stock"
        '
        'BalanceToolStripMenuItem
        '
        Me.BalanceToolStripMenuItem.Name = "BalanceToolStripMenuItem"
        Me.BalanceToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.BalanceToolStripMenuItem.Text = "Balance"
        '
        'StockToolStripMenuItem
        '
        Me.StockToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentStockToolStripMenuItem, Me.StockReportBatchWise2023ToolStripMenuItem})
        Me.StockToolStripMenuItem.Name = "StockToolStripMenuItem"
        Me.StockToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.StockToolStripMenuItem.Text = "Stock"
        '
        'CurrentStockToolStripMenuItem
        '
        Me.CurrentStockToolStripMenuItem.Name = "CurrentStockToolStripMenuItem"
        Me.CurrentStockToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.CurrentStockToolStripMenuItem.Text = "Current Stock"
        '
        'StockReportBatchWise2023ToolStripMenuItem
        '
        Me.StockReportBatchWise2023ToolStripMenuItem.Name = "StockReportBatchWise2023ToolStripMenuItem"
        Me.StockReportBatchWise2023ToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.StockReportBatchWise2023ToolStripMenuItem.Text = "Stock Report Batch Wise (2023)"
        '
        'PaToolStripMenuItem
        '
        Me.PaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OPDToolStripMenuItem2, Me.IPDToolStripMenuItem})
        Me.PaToolStripMenuItem.Name = "PaToolStripMenuItem"
        Me.PaToolStripMenuItem.Size = New System.Drawing.Size(252, 24)
        Me.PaToolStripMenuItem.Text = "Patient Legder"
        '
        'OPDToolStripMenuItem2
        '
        Me.OPDToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListToolStripMenuItem, Me.SingleToolStripMenuItem})
        Me.OPDToolStripMenuItem2.Name = "OPDToolStripMenuItem2"
        Me.OPDToolStripMenuItem2.Size = New System.Drawing.Size(103, 22)
        Me.OPDToolStripMenuItem2.Text = "OPD"
        '
        'ListToolStripMenuItem
        '
        Me.ListToolStripMenuItem.Name = "ListToolStripMenuItem"
        Me.ListToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.ListToolStripMenuItem.Text = "List"
        '
        'SingleToolStripMenuItem
        '
        Me.SingleToolStripMenuItem.Name = "SingleToolStripMenuItem"
        Me.SingleToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.SingleToolStripMenuItem.Text = "Single"
        '
        'IPDToolStripMenuItem
        '
        Me.IPDToolStripMenuItem.Name = "IPDToolStripMenuItem"
        Me.IPDToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.IPDToolStripMenuItem.Text = "IPD"
        '
        'ReceiptSampleEntryToolStripMenuItem
        '
        Me.ReceiptSampleEntryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem11})
        Me.ReceiptSampleEntryToolStripMenuItem.Name = "ReceiptSampleEntryToolStripMenuItem"
        Me.ReceiptSampleEntryToolStripMenuItem.Size = New System.Drawing.Size(252, 24)
        Me.ReceiptSampleEntryToolStripMenuItem.Text = "Receipt(Lab/Sample Entry)"
        '
        'NewToolStripMenuItem11
        '
        Me.NewToolStripMenuItem11.Name = "NewToolStripMenuItem11"
        Me.NewToolStripMenuItem11.Size = New System.Drawing.Size(103, 22)
        Me.NewToolStripMenuItem11.Text = "New"
        '
        'CoToolStripMenuItem
        '
        Me.CoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem13})
        Me.CoToolStripMenuItem.Name = "CoToolStripMenuItem"
        Me.CoToolStripMenuItem.Size = New System.Drawing.Size(252, 24)
        Me.CoToolStripMenuItem.Text = "Commission Entry Sale"
        '
        'NewToolStripMenuItem13
        '
        Me.NewToolStripMenuItem13.Name = "NewToolStripMenuItem13"
        Me.NewToolStripMenuItem13.Size = New System.Drawing.Size(103, 22)
        Me.NewToolStripMenuItem13.Text = "New"
        '
        'PatientDocumentToolStripMenuItem
        '
        Me.PatientDocumentToolStripMenuItem.Name = "PatientDocumentToolStripMenuItem"
        Me.PatientDocumentToolStripMenuItem.Size = New System.Drawing.Size(252, 24)
        Me.PatientDocumentToolStripMenuItem.Text = "Patient Document"
        '
        'JournalToolStripMenuItem
        '
        Me.JournalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem20, Me.UpdateDeleteToolStripMenuItem3})
        Me.JournalToolStripMenuItem.Name = "JournalToolStripMenuItem"
        Me.JournalToolStripMenuItem.Size = New System.Drawing.Size(252, 24)
        Me.JournalToolStripMenuItem.Text = "Journal"
        '
        'NewToolStripMenuItem20
        '
        Me.NewToolStripMenuItem20.Name = "NewToolStripMenuItem20"
        Me.NewToolStripMenuItem20.Size = New System.Drawing.Size(171, 22)
        Me.NewToolStripMenuItem20.Text = "New"
        '
        'UpdateDeleteToolStripMenuItem3
        '
        Me.UpdateDeleteToolStripMenuItem3.Name = "UpdateDeleteToolStripMenuItem3"
        Me.UpdateDeleteToolStripMenuItem3.Size = New System.Drawing.Size(171, 22)
        Me.UpdateDeleteToolStripMenuItem3.Text = "Update_Delete"
        '
        'ReprintToolStripMenuItem1
        '
        Me.ReprintToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SampleToolStripMenuItem, Me.RegistrationToolStripMenuItem4, Me.ReceiptToolStripMenuItem, Me.IPDSERVICEToolStripMenuItem1})
        Me.ReprintToolStripMenuItem1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.75!, CType((System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReprintToolStripMenuItem1.ForeColor = System.Drawing.Color.Green
        Me.ReprintToolStripMenuItem1.Name = "ReprintToolStripMenuItem1"
        Me.ReprintToolStripMenuItem1.Size = New System.Drawing.Size(252, 24)
        Me.ReprintToolStripMenuItem1.Text = "Re-print"
        '
        'SampleToolStripMenuItem
        '
        Me.SampleToolStripMenuItem.Name = "SampleToolStripMenuItem"
        Me.SampleToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.SampleToolStripMenuItem.Text = "Sample"
        '
        'RegistrationToolStripMenuItem4
        '
        Me.RegistrationToolStripMenuItem4.Name = "RegistrationToolStripMenuItem4"
        Me.RegistrationToolStripMenuItem4.Size = New System.Drawing.Size(186, 24)
        Me.RegistrationToolStripMenuItem4.Text = "Registration"
        '
        'ReceiptToolStripMenuItem
        '
        Me.ReceiptToolStripMenuItem.Name = "ReceiptToolStripMenuItem"
        Me.ReceiptToolStripMenuItem.Size = New System.Drawing.Size(186, 24)
        Me.ReceiptToolStripMenuItem.Text = "Receipt"
        '
        'IPDSERVICEToolStripMenuItem1
        '
        Me.IPDSERVICEToolStripMenuItem1.Name = "IPDSERVICEToolStripMenuItem1"
        Me.IPDSERVICEToolStripMenuItem1.Size = New System.Drawing.Size(186, 24)
        Me.IPDSERVICEToolStripMenuItem1.Text = "IPD SERVICE"
        '
        'QuatationEntryToolStripMenuItem
        '
        Me.QuatationEntryToolStripMenuItem.Name = "QuatationEntryToolStripMenuItem"
        Me.QuatationEntryToolStripMenuItem.Size = New System.Drawing.Size(252, 24)
        Me.QuatationEntryToolStripMenuItem.Text = "Quotation Entry"
        '
        'OutdoorToolStripMenuItem1
        '
        Me.OutdoorToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpdToolStripMenuItem1, Me.TestbookingToolStripMenuItem2})
        Me.OutdoorToolStripMenuItem1.Name = "OutdoorToolStripMenuItem1"
        Me.OutdoorToolStripMenuItem1.Size = New System.Drawing.Size(72, 20)
        Me.OutdoorToolStripMenuItem1.Text = "Outdoor"
        '
        'OpdToolStripMenuItem1
        '
        Me.OpdToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DoctorPrecribeToolStripMenuItem, Me.DoctorPrecribeWithHistoryToolStripMenuItem, Me.NewOPDToolStripMenuItem, Me.OPDBILLENTRYToolStripMenuItem, Me.PatientLabToolStripMenuItem, Me.ToolStripMenuItem3, Me.DoctorPrecribeReportToolStripMenuItem, Me.OPDBIllReportAndUpdateToolStripMenuItem, Me.DoctorPrescribeEyeToolStripMenuItem})
        Me.OpdToolStripMenuItem1.Name = "OpdToolStripMenuItem1"
        Me.OpdToolStripMenuItem1.Size = New System.Drawing.Size(219, 22)
        Me.OpdToolStripMenuItem1.Text = "OPD"
        '
        'DoctorPrecribeToolStripMenuItem
        '
        Me.DoctorPrecribeToolStripMenuItem.Name = "DoctorPrecribeToolStripMenuItem"
        Me.DoctorPrecribeToolStripMenuItem.Size = New System.Drawing.Size(375, 22)
        Me.DoctorPrecribeToolStripMenuItem.Text = "Doctor Prescribe"
        '
        'DoctorPrecribeWithHistoryToolStripMenuItem
        '
        Me.DoctorPrecribeWithHistoryToolStripMenuItem.Name = "DoctorPrecribeWithHistoryToolStripMenuItem"
        Me.DoctorPrecribeWithHistoryToolStripMenuItem.Size = New System.Drawing.Size(375, 22)
        Me.DoctorPrecribeWithHistoryToolStripMenuItem.Text = "Doctor Prescribe With History"
        '
        'NewOPDToolStripMenuItem
        '
        Me.NewOPDToolStripMenuItem.Name = "NewOPDToolStripMenuItem"
        Me.NewOPDToolStripMenuItem.Size = New System.Drawing.Size(375, 22)
        Me.NewOPDToolStripMenuItem.Text = "New OPD"
        '
        'OPDBILLENTRYToolStripMenuItem
        '
        Me.OPDBILLENTRYToolStripMenuItem.Name = "OPDBILLENTRYToolStripMenuItem"
        Me.OPDBILLENTRYToolStripMenuItem.Size = New System.Drawing.Size(375, 22)
        Me.OPDBILLENTRYToolStripMenuItem.Text = "OPD BILL ENTRY"
        '
        'PatientLabToolStripMenuItem
        '
        Me.PatientLabToolStripMenuItem.Name = "PatientLabToolStripMenuItem"
        Me.PatientLabToolStripMenuItem.Size = New System.Drawing.Size(375, 22)
        Me.PatientLabToolStripMenuItem.Text = "Patient Wise Lab Name"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(375, 22)
        Me.ToolStripMenuItem3.Text = "-------------------------------"
        '
        'DoctorPrecribeReportToolStripMenuItem
        '
        Me.DoctorPrecribeReportToolStripMenuItem.Name = "DoctorPrecribeReportToolStripMenuItem"
        Me.DoctorPrecribeReportToolStripMenuItem.Size = New System.Drawing.Size(375, 22)
        Me.DoctorPrecribeReportToolStripMenuItem.Text = "Prescribe Report And Update (Next Visit Date )"
        '
        'OPDBIllReportAndUpdateToolStripMenuItem
        '
        Me.OPDBIllReportAndUpdateToolStripMenuItem.Name = "OPDBIllReportAndUpdateToolStripMenuItem"
        Me.OPDBIllReportAndUpdateToolStripMenuItem.Size = New System.Drawing.Size(375, 22)
        Me.OPDBIllReportAndUpdateToolStripMenuItem.Text = "OPD BIll Report And Update"
        '
        'DoctorPrescribeEyeToolStripMenuItem
        '
        Me.DoctorPrescribeEyeToolStripMenuItem.Name = "DoctorPrescribeEyeToolStripMenuItem"
        Me.DoctorPrescribeEyeToolStripMenuItem.Size = New System.Drawing.Size(375, 22)
        Me.DoctorPrescribeEyeToolStripMenuItem.Text = "Doctor Prescribe Eye"
        '
        'TestbookingToolStripMenuItem2
        '
        Me.TestbookingToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem7, Me.SampleReportUpdateToolStripMenuItem, Me.NetTestBookingReportCommToolStripMenuItem, Me.SampleReportPatientWiseToolStripMenuItem, Me.SampleReportTestWiseToolStripMenuItem, Me.BToolStripMenuItem, Me.SampleReportGroupWiseToolStripMenuItem, Me.CheckLabSampleBillingErrorToolStripMenuItem})
        Me.TestbookingToolStripMenuItem2.Name = "TestbookingToolStripMenuItem2"
        Me.TestbookingToolStripMenuItem2.Size = New System.Drawing.Size(219, 22)
        Me.TestbookingToolStripMenuItem2.Text = "Lab / Sample Bill Entry"
        '
        'NewToolStripMenuItem7
        '
        Me.NewToolStripMenuItem7.Name = "NewToolStripMenuItem7"
        Me.NewToolStripMenuItem7.Size = New System.Drawing.Size(344, 22)
        Me.NewToolStripMenuItem7.Text = "New"
        '
        'SampleReportUpdateToolStripMenuItem
        '
        Me.SampleReportUpdateToolStripMenuItem.Name = "SampleReportUpdateToolStripMenuItem"
        Me.SampleReportUpdateToolStripMenuItem.Size = New System.Drawing.Size(344, 22)
        Me.SampleReportUpdateToolStripMenuItem.Text = "Update"
        '
        'NetTestBookingReportCommToolStripMenuItem
        '
        Me.NetTestBookingReportCommToolStripMenuItem.Name = "NetTestBookingReportCommToolStripMenuItem"
        Me.NetTestBookingReportCommToolStripMenuItem.Size = New System.Drawing.Size(344, 22)
        Me.NetTestBookingReportCommToolStripMenuItem.Text = "Net Test Booking Collection"
        '
        'SampleReportPatientWiseToolStripMenuItem
        '
        Me.SampleReportPatientWiseToolStripMenuItem.Name = "SampleReportPatientWiseToolStripMenuItem"
        Me.SampleReportPatientWiseToolStripMenuItem.Size = New System.Drawing.Size(344, 22)
        Me.SampleReportPatientWiseToolStripMenuItem.Text = "Sample Booking Patient Wise+Group Wise"
        '
        'SampleReportTestWiseToolStripMenuItem
        '
        Me.SampleReportTestWiseToolStripMenuItem.Name = "SampleReportTestWiseToolStripMenuItem"
        Me.SampleReportTestWiseToolStripMenuItem.Size = New System.Drawing.Size(344, 22)
        Me.SampleReportTestWiseToolStripMenuItem.Text = "Sample Booking Test Wise"
        '
        'BToolStripMenuItem
        '
        Me.BToolStripMenuItem.Name = "BToolStripMenuItem"
        Me.BToolStripMenuItem.Size = New System.Drawing.Size(344, 22)
        Me.BToolStripMenuItem.Text = "Lab Test Sale Report"
        '
        'SampleReportGroupWiseToolStripMenuItem
        '
        Me.SampleReportGroupWiseToolStripMenuItem.Name = "SampleReportGroupWiseToolStripMenuItem"
        Me.SampleReportGroupWiseToolStripMenuItem.Size = New System.Drawing.Size(344, 22)
        Me.SampleReportGroupWiseToolStripMenuItem.Text = "Sample Test Report- Dr Wise,Group Wise"
        '
        'CheckLabSampleBillingErrorToolStripMenuItem
        '
        Me.CheckLabSampleBillingErrorToolStripMenuItem.Name = "CheckLabSampleBillingErrorToolStripMenuItem"
        Me.CheckLabSampleBillingErrorToolStripMenuItem.Size = New System.Drawing.Size(344, 22)
        Me.CheckLabSampleBillingErrorToolStripMenuItem.Text = "Check Lab/Sample Billing Error"
        '
        'IndoorToolStripMenuItem
        '
        Me.IndoorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BedInfoWithPatientToolStripMenuItem, Me.RoomBookingToolStripMenuItem, Me.IpdServiceToolStripMenuItem, Me.DailyProgressEntryToolStripMenuItem, Me.TreatmentChartEntryToolStripMenuItem, Me.BloodRequestFormToolStripMenuItem, Me.OTNotesEntryToolStripMenuItem, Me.DischargePatientToolStripMenuItem, Me.ToolStripMenuItem6, Me.SPLREToolStripMenuItem, Me.IPDRegistrationDirectToolStripMenuItem})
        Me.IndoorToolStripMenuItem.Name = "IndoorToolStripMenuItem"
        Me.IndoorToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.IndoorToolStripMenuItem.Text = "Indoor"
        '
        'BedInfoWithPatientToolStripMenuItem
        '
        Me.BedInfoWithPatientToolStripMenuItem.Name = "BedInfoWithPatientToolStripMenuItem"
        Me.BedInfoWithPatientToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.BedInfoWithPatientToolStripMenuItem.Text = "Bed Info With Patient"
        '
        'DailyProgressEntryToolStripMenuItem
        '
        Me.DailyProgressEntryToolStripMenuItem.Name = "DailyProgressEntryToolStripMenuItem"
        Me.DailyProgressEntryToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.DailyProgressEntryToolStripMenuItem.Text = "Daily Progress Entry"
        '
        'TreatmentChartEntryToolStripMenuItem
        '
        Me.TreatmentChartEntryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EntryToolStripMenuItem2, Me.Entry2023ToolStripMenuItem, Me.ReportToolStripMenuItem1})
        Me.TreatmentChartEntryToolStripMenuItem.Name = "TreatmentChartEntryToolStripMenuItem"
        Me.TreatmentChartEntryToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.TreatmentChartEntryToolStripMenuItem.Text = "Treatment Chart"
        '
        'EntryToolStripMenuItem2
        '
        Me.EntryToolStripMenuItem2.Name = "EntryToolStripMenuItem2"
        Me.EntryToolStripMenuItem2.Size = New System.Drawing.Size(198, 22)
        Me.EntryToolStripMenuItem2.Text = "Entry 1 And Update"
        '
        'Entry2023ToolStripMenuItem
        '
        Me.Entry2023ToolStripMenuItem.Name = "Entry2023ToolStripMenuItem"
        Me.Entry2023ToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.Entry2023ToolStripMenuItem.Text = "Entry 2"
        '
        'ReportToolStripMenuItem1
        '
        Me.ReportToolStripMenuItem1.Name = "ReportToolStripMenuItem1"
        Me.ReportToolStripMenuItem1.Size = New System.Drawing.Size(198, 22)
        Me.ReportToolStripMenuItem1.Text = "Report"
        '
        'BloodRequestFormToolStripMenuItem
        '
        Me.BloodRequestFormToolStripMenuItem.Name = "BloodRequestFormToolStripMenuItem"
        Me.BloodRequestFormToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.BloodRequestFormToolStripMenuItem.Text = "Blood Request Form"
        '
        'OTNotesEntryToolStripMenuItem
        '
        Me.OTNotesEntryToolStripMenuItem.Name = "OTNotesEntryToolStripMenuItem"
        Me.OTNotesEntryToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.OTNotesEntryToolStripMenuItem.Text = "OT Notes entry"
        '
        'DischargePatientToolStripMenuItem
        '
        Me.DischargePatientToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DischargePatientToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DischargeSummaryToolStripMenuItem, Me.DischargeBillToolStripMenuItem1, Me.VideoLinkToolStripMenuItem5, Me.ConsolidatedSummaryBillToolStripMenuItem1, Me.AdviceMedicineToolStripMenuItem, Me.ToolStripMenuItem4, Me.GroupReportSetupToolStripMenuItem1, Me.DischargeBillNewPrintToolStripMenuItem, Me.DischargeSummaryReportToolStripMenuItem, Me.DischargeBillReportToolStripMenuItem, Me.DischargeSummaryEyeToolStripMenuItem})
        Me.DischargePatientToolStripMenuItem.Name = "DischargePatientToolStripMenuItem"
        Me.DischargePatientToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.DischargePatientToolStripMenuItem.Text = "Discharge Patient ....."
        '
        'DischargeSummaryToolStripMenuItem
        '
        Me.DischargeSummaryToolStripMenuItem.Name = "DischargeSummaryToolStripMenuItem"
        Me.DischargeSummaryToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.DischargeSummaryToolStripMenuItem.Text = "Discharge Summary"
        '
        'DischargeBillToolStripMenuItem1
        '
        Me.DischargeBillToolStripMenuItem1.Name = "DischargeBillToolStripMenuItem1"
        Me.DischargeBillToolStripMenuItem1.Size = New System.Drawing.Size(256, 22)
        Me.DischargeBillToolStripMenuItem1.Text = "Discharge Bill"
        '
        'VideoLinkToolStripMenuItem5
        '
        Me.VideoLinkToolStripMenuItem5.Name = "VideoLinkToolStripMenuItem5"
        Me.VideoLinkToolStripMenuItem5.Size = New System.Drawing.Size(256, 22)
        Me.VideoLinkToolStripMenuItem5.Text = "Video Link"
        '
        'ConsolidatedSummaryBillToolStripMenuItem1
        '
        Me.ConsolidatedSummaryBillToolStripMenuItem1.Name = "ConsolidatedSummaryBillToolStripMenuItem1"
        Me.ConsolidatedSummaryBillToolStripMenuItem1.Size = New System.Drawing.Size(256, 22)
        Me.ConsolidatedSummaryBillToolStripMenuItem1.Text = "Consolidated / Summary Bill"
        '
        'AdviceMedicineToolStripMenuItem
        '
        Me.AdviceMedicineToolStripMenuItem.Name = "AdviceMedicineToolStripMenuItem"
        Me.AdviceMedicineToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.AdviceMedicineToolStripMenuItem.Text = "Advice Medicine"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(256, 22)
        Me.ToolStripMenuItem4.Text = "-------------------------"
        '
        'GroupReportSetupToolStripMenuItem1
        '
        Me.GroupReportSetupToolStripMenuItem1.Name = "GroupReportSetupToolStripMenuItem1"
        Me.GroupReportSetupToolStripMenuItem1.Size = New System.Drawing.Size(256, 22)
        Me.GroupReportSetupToolStripMenuItem1.Text = "Group Report Setup"
        '
        'DischargeBillNewPrintToolStripMenuItem
        '
        Me.DischargeBillNewPrintToolStripMenuItem.Name = "DischargeBillNewPrintToolStripMenuItem"
        Me.DischargeBillNewPrintToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.DischargeBillNewPrintToolStripMenuItem.Text = "Discharge Bill Group Print"
        '
        'DischargeSummaryReportToolStripMenuItem
        '
        Me.DischargeSummaryReportToolStripMenuItem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DischargeSummaryReportToolStripMenuItem.Name = "DischargeSummaryReportToolStripMenuItem"
        Me.DischargeSummaryReportToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.DischargeSummaryReportToolStripMenuItem.Text = "Discharge Summary Report"
        '
        'DischargeBillReportToolStripMenuItem
        '
        Me.DischargeBillReportToolStripMenuItem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DischargeBillReportToolStripMenuItem.Name = "DischargeBillReportToolStripMenuItem"
        Me.DischargeBillReportToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.DischargeBillReportToolStripMenuItem.Text = "Discharge Bill Report"
        '
        'DischargeSummaryEyeToolStripMenuItem
        '
        Me.DischargeSummaryEyeToolStripMenuItem.Name = "DischargeSummaryEyeToolStripMenuItem"
        Me.DischargeSummaryEyeToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.DischargeSummaryEyeToolStripMenuItem.Text = "Discharge Summary(Eye)"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(224, 22)
        Me.ToolStripMenuItem6.Text = "---------------------------------"
        '
        'SPLREToolStripMenuItem
        '
        Me.SPLREToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPDPatientReportDateWiseToolStripMenuItem, Me.IPDDUESSUMMARYToolStripMenuItem})
        Me.SPLREToolStripMenuItem.Name = "SPLREToolStripMenuItem"
        Me.SPLREToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.SPLREToolStripMenuItem.Text = "SPL REPORT"
        '
        'IPDPatientReportDateWiseToolStripMenuItem
        '
        Me.IPDPatientReportDateWiseToolStripMenuItem.Name = "IPDPatientReportDateWiseToolStripMenuItem"
        Me.IPDPatientReportDateWiseToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.IPDPatientReportDateWiseToolStripMenuItem.Text = "IPD Patient Report Date Wise"
        '
        'IPDDUESSUMMARYToolStripMenuItem
        '
        Me.IPDDUESSUMMARYToolStripMenuItem.Name = "IPDDUESSUMMARYToolStripMenuItem"
        Me.IPDDUESSUMMARYToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.IPDDUESSUMMARYToolStripMenuItem.Text = "IPD DUES SUMMARY"
        '
        'IPDRegistrationDirectToolStripMenuItem
        '
        Me.IPDRegistrationDirectToolStripMenuItem.Name = "IPDRegistrationDirectToolStripMenuItem"
        Me.IPDRegistrationDirectToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.IPDRegistrationDirectToolStripMenuItem.Text = "IPD Registration Direct"
        '
        'PathlogyToolStripMenuItem
        '
        Me.PathlogyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PathologyToolStripMenuItem1, Me.UltrasoundToolStripMenuItem, Me.PatientWiseTestReportToolStripMenuItem, Me.XRayReportEntryToolStripMenuItem, Me.XRayReportToolStripMenuItem, Me.EasyReportEntryToolStripMenuItem})
        Me.PathlogyToolStripMenuItem.Name = "PathlogyToolStripMenuItem"
        Me.PathlogyToolStripMenuItem.Size = New System.Drawing.Size(196, 20)
        Me.PathlogyToolStripMenuItem.Text = "Pathology/ Xray/Ultrasound"
        '
        'PathologyToolStripMenuItem1
        '
        Me.PathologyToolStripMenuItem1.Name = "PathologyToolStripMenuItem1"
        Me.PathologyToolStripMenuItem1.Size = New System.Drawing.Size(233, 22)
        Me.PathologyToolStripMenuItem1.Text = "Pathology"
        '
        'UltrasoundToolStripMenuItem
        '
        Me.UltrasoundToolStripMenuItem.Name = "UltrasoundToolStripMenuItem"
    End Sub

End Class
