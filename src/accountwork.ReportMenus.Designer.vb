Partial Class accountwork
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'ViewOfAccountToolStripMenuItem
        '
        Me.ViewOfAccountToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateWiseWhosaleToolStripMenuItem, Me.ProfitBillWisewithoutTaxWhosaleToolStripMenuItem, Me.ProfitBillWisewithoutTaxToolStripMenuItem, Me.DateWiseToolStripMenuItem, Me.ItemWiseProfitToolStripMenuItem})
        Me.ViewOfAccountToolStripMenuItem.Name = "ViewOfAccountToolStripMenuItem"
        Me.ViewOfAccountToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.ViewOfAccountToolStripMenuItem.Text = "Profit"
        '
        'DateWiseWhosaleToolStripMenuItem
        '
        Me.DateWiseWhosaleToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.DateWiseWhosaleToolStripMenuItem.Name = "DateWiseWhosaleToolStripMenuItem"
        Me.DateWiseWhosaleToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.DateWiseWhosaleToolStripMenuItem.Text = "Date Wise(Whosale)"
        '
        'ProfitBillWisewithoutTaxWhosaleToolStripMenuItem
        '
        Me.ProfitBillWisewithoutTaxWhosaleToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.ProfitBillWisewithoutTaxWhosaleToolStripMenuItem.Name = "ProfitBillWisewithoutTaxWhosaleToolStripMenuItem"
        Me.ProfitBillWisewithoutTaxWhosaleToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.ProfitBillWisewithoutTaxWhosaleToolStripMenuItem.Text = "Profit Bill Wise (without tax)-Whosale"
        '
        'ProfitBillWisewithoutTaxToolStripMenuItem
        '
        Me.ProfitBillWisewithoutTaxToolStripMenuItem.Name = "ProfitBillWisewithoutTaxToolStripMenuItem"
        Me.ProfitBillWisewithoutTaxToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.ProfitBillWisewithoutTaxToolStripMenuItem.Text = "Profit Bill Wise (without tax)-Retail Ph"
        '
        'DateWiseToolStripMenuItem
        '
        Me.DateWiseToolStripMenuItem.Name = "DateWiseToolStripMenuItem"
        Me.DateWiseToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.DateWiseToolStripMenuItem.Text = "Date Wise(Retail Ph)"
        '
        'ItemWiseProfitToolStripMenuItem
        '
        Me.ItemWiseProfitToolStripMenuItem.Name = "ItemWiseProfitToolStripMenuItem"
        Me.ItemWiseProfitToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.ItemWiseProfitToolStripMenuItem.Text = "Item wise Profit"
        '
        'ExpiryReportToolStripMenuItem
        '
        Me.ExpiryReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProductWiseToolStripMenuItem1, Me.SupplierToolStripMenuItem, Me.CompanySupplierProductToolStripMenuItem})
        Me.ExpiryReportToolStripMenuItem.Name = "ExpiryReportToolStripMenuItem"
        Me.ExpiryReportToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.ExpiryReportToolStripMenuItem.Text = "Expiry Report"
        '
        'ProductWiseToolStripMenuItem1
        '
        Me.ProductWiseToolStripMenuItem1.Name = "ProductWiseToolStripMenuItem1"
        Me.ProductWiseToolStripMenuItem1.Size = New System.Drawing.Size(250, 22)
        Me.ProductWiseToolStripMenuItem1.Text = "Product Wise"
        '
        'SupplierToolStripMenuItem
        '
        Me.SupplierToolStripMenuItem.Name = "SupplierToolStripMenuItem"
        Me.SupplierToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SupplierToolStripMenuItem.Text = "Supplier With Product"
        '
        'CompanySupplierProductToolStripMenuItem
        '
        Me.CompanySupplierProductToolStripMenuItem.Name = "CompanySupplierProductToolStripMenuItem"
        Me.CompanySupplierProductToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.CompanySupplierProductToolStripMenuItem.Text = "Company/Supplier/Product"
        '
        'GoodsAndServiceTaxGstToolStripMenuItem
        '
        Me.GoodsAndServiceTaxGstToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Gstr1ToolStripMenuItem, Me.Gstr1HToolStripMenuItem, Me.Gstr2ToolStripMenuItem, Me.Gstr3bToolStripMenuItem, Me.Gstr9bToolStripMenuItem, Me.GstTollsDownloadToolStripMenuItem, Me.EinvoiceToolStripMenuItem, Me.EwayBIllToolStripMenuItem, Me.ErrorToolStripMenuItem})
        Me.GoodsAndServiceTaxGstToolStripMenuItem.Name = "GoodsAndServiceTaxGstToolStripMenuItem"
        Me.GoodsAndServiceTaxGstToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.GoodsAndServiceTaxGstToolStripMenuItem.Text = "Goods And Service Tax (Gst)"
        '
        'Gstr1ToolStripMenuItem
        '
        Me.Gstr1ToolStripMenuItem.Name = "Gstr1ToolStripMenuItem"
        Me.Gstr1ToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.Gstr1ToolStripMenuItem.Text = "Gstr 1(G / All Trade)"
        '
        'Gstr1HToolStripMenuItem
        '
        Me.Gstr1HToolStripMenuItem.Name = "Gstr1HToolStripMenuItem"
        Me.Gstr1HToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.Gstr1HToolStripMenuItem.Text = "Gstr 1 (H / Retail Pharma)"
        '
        'Gstr2ToolStripMenuItem
        '
        Me.Gstr2ToolStripMenuItem.Name = "Gstr2ToolStripMenuItem"
        Me.Gstr2ToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.Gstr2ToolStripMenuItem.Text = "Gstr 2"
        '
        'Gstr3bToolStripMenuItem
        '
        Me.Gstr3bToolStripMenuItem.Name = "Gstr3bToolStripMenuItem"
        Me.Gstr3bToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.Gstr3bToolStripMenuItem.Text = "Gstr 3b"
        '
        'Gstr9bToolStripMenuItem
        '
        Me.Gstr9bToolStripMenuItem.Name = "Gstr9bToolStripMenuItem"
        Me.Gstr9bToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.Gstr9bToolStripMenuItem.Text = "Gstr 9"
        '
        'GstTollsDownloadToolStripMenuItem
        '
        Me.GstTollsDownloadToolStripMenuItem.Name = "GstTollsDownloadToolStripMenuItem"
        Me.GstTollsDownloadToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.GstTollsDownloadToolStripMenuItem.Text = "Gst Tolls Download"
        '
        'EinvoiceToolStripMenuItem
        '
        Me.EinvoiceToolStripMenuItem.Name = "EinvoiceToolStripMenuItem"
        Me.EinvoiceToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.EinvoiceToolStripMenuItem.Text = "E-invoice"
        '
        'EwayBIllToolStripMenuItem
        '
        Me.EwayBIllToolStripMenuItem.Name = "EwayBIllToolStripMenuItem"
        Me.EwayBIllToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.EwayBIllToolStripMenuItem.Text = "Eway BIll"
        '
        'ErrorToolStripMenuItem
        '
        Me.ErrorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IfBillAmtAndHsnAmtNoMatchRetailToolStripMenuItem, Me.SaleRToolStripMenuItem, Me.HospitalSetupStateNametxtstateToStateToolStripMenuItem, Me.CessAndCessAmt0ToolStripMenuItem})
        Me.ErrorToolStripMenuItem.Name = "ErrorToolStripMenuItem"
        Me.ErrorToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.ErrorToolStripMenuItem.Text = "Error"
        '
        'IfBillAmtAndHsnAmtNoMatchRetailToolStripMenuItem
        '
        Me.IfBillAmtAndHsnAmtNoMatchRetailToolStripMenuItem.Name = "IfBillAmtAndHsnAmtNoMatchRetailToolStripMenuItem"
        Me.IfBillAmtAndHsnAmtNoMatchRetailToolStripMenuItem.Size = New System.Drawing.Size(400, 22)
        Me.IfBillAmtAndHsnAmtNoMatchRetailToolStripMenuItem.Text = "Sale Retail Item Dub "
        '
        'SaleRToolStripMenuItem
        '
        Me.SaleRToolStripMenuItem.Name = "SaleRToolStripMenuItem"
        Me.SaleRToolStripMenuItem.Size = New System.Drawing.Size(400, 22)
        Me.SaleRToolStripMenuItem.Text = "Sale (R) / / If Bill Amt And Hsn Amt No Match(Retail)"
        '
        'HospitalSetupStateNametxtstateToStateToolStripMenuItem
        '
        Me.HospitalSetupStateNametxtstateToStateToolStripMenuItem.Name = "HospitalSetupStateNametxtstateToStateToolStripMenuItem"
        Me.HospitalSetupStateNametxtstateToStateToolStripMenuItem.Size = New System.Drawing.Size(400, 22)
        Me.HospitalSetupStateNametxtstateToStateToolStripMenuItem.Text = "Hospital Setup State Name (txtstate To State )"
        '
        'CessAndCessAmt0ToolStripMenuItem
        '
        Me.CessAndCessAmt0ToolStripMenuItem.Name = "CessAndCessAmt0ToolStripMenuItem"
        Me.CessAndCessAmt0ToolStripMenuItem.Size = New System.Drawing.Size(400, 22)
        Me.CessAndCessAmt0ToolStripMenuItem.Text = "Cess % And Cess Amt = 0"
        '
        'OutstandingToolStripMenuItem
        '
        Me.OutstandingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AreaWiseToolStripMenuItem, Me.PartyToolStripMenuItem, Me.MRToolStripMenuItem})
        Me.OutstandingToolStripMenuItem.Name = "OutstandingToolStripMenuItem"
        Me.OutstandingToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.OutstandingToolStripMenuItem.Text = "Outstanding"
        '
        'AreaWiseToolStripMenuItem
        '
        Me.AreaWiseToolStripMenuItem.Name = "AreaWiseToolStripMenuItem"
        Me.AreaWiseToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.AreaWiseToolStripMenuItem.Text = "Area"
        '
        'PartyToolStripMenuItem
        '
        Me.PartyToolStripMenuItem.Name = "PartyToolStripMenuItem"
        Me.PartyToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.PartyToolStripMenuItem.Text = "Party"
        '
        'MRToolStripMenuItem
        '
        Me.MRToolStripMenuItem.Name = "MRToolStripMenuItem"
        Me.MRToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.MRToolStripMenuItem.Text = "MR"
        '
        'PersonReportToolStripMenuItem
        '
        Me.PersonReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaleReportToolStripMenuItem1, Me.CollectionReportToolStripMenuItem})
        Me.PersonReportToolStripMenuItem.Name = "PersonReportToolStripMenuItem"
        Me.PersonReportToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.PersonReportToolStripMenuItem.Text = "Person Report"
        '
        'SaleReportToolStripMenuItem1
        '
        Me.SaleReportToolStripMenuItem1.Name = "SaleReportToolStripMenuItem1"
        Me.SaleReportToolStripMenuItem1.Size = New System.Drawing.Size(188, 22)
        Me.SaleReportToolStripMenuItem1.Text = "Sale Report"
        '
        'CollectionReportToolStripMenuItem
        '
        Me.CollectionReportToolStripMenuItem.Name = "CollectionReportToolStripMenuItem"
        Me.CollectionReportToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.CollectionReportToolStripMenuItem.Text = "Collection Report"
        '
        'HqtReportToolStripMenuItem
        '
        Me.HqtReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaleReportToolStripMenuItem2, Me.CollectionReportToolStripMenuItem1, Me.OutStandingToolStripMenuItem1})
        Me.HqtReportToolStripMenuItem.Name = "HqtReportToolStripMenuItem"
        Me.HqtReportToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.HqtReportToolStripMenuItem.Text = "Hqt Report"
        '
        'SaleReportToolStripMenuItem2
        '
        Me.SaleReportToolStripMenuItem2.Name = "SaleReportToolStripMenuItem2"
        Me.SaleReportToolStripMenuItem2.Size = New System.Drawing.Size(254, 22)
        Me.SaleReportToolStripMenuItem2.Text = "Bill Wise And Party Wise (W)"
        '
        'CollectionReportToolStripMenuItem1
        '
        Me.CollectionReportToolStripMenuItem1.Name = "CollectionReportToolStripMenuItem1"
        Me.CollectionReportToolStripMenuItem1.Size = New System.Drawing.Size(254, 22)
        Me.CollectionReportToolStripMenuItem1.Text = "Party / Collectio / Dues"
        '
        'OutStandingToolStripMenuItem1
        '
        Me.OutStandingToolStripMenuItem1.Name = "OutStandingToolStripMenuItem1"
        Me.OutStandingToolStripMenuItem1.Size = New System.Drawing.Size(254, 22)
        Me.OutStandingToolStripMenuItem1.Text = "Out Standing"
        '
        'BusinessChartToolStripMenuItem
        '
        Me.BusinessChartToolStripMenuItem.Name = "BusinessChartToolStripMenuItem"
        Me.BusinessChartToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.BusinessChartToolStripMenuItem.Text = "Business Chart"
        '
        'BillingCashReportToolStripMenuItem
        '
        Me.BillingCashReportToolStripMenuItem.Name = "BillingCashReportToolStripMenuItem"
        Me.BillingCashReportToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.BillingCashReportToolStripMenuItem.Text = "Billing Cash Report"
        '
        'DailyIncomeExpensesToolStripMenuItem
        '
        Me.DailyIncomeExpensesToolStripMenuItem.Name = "DailyIncomeExpensesToolStripMenuItem"
        Me.DailyIncomeExpensesToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.DailyIncomeExpensesToolStripMenuItem.Text = "Daily Collection"
        '
        'EwayBillToolStripMenuItem1
        '
        Me.EwayBillToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DownloadExcelToolStripMenuItem, Me.ReportToolStripMenuItem1})
        Me.EwayBillToolStripMenuItem1.Name = "EwayBillToolStripMenuItem1"
        Me.EwayBillToolStripMenuItem1.Size = New System.Drawing.Size(259, 22)
        Me.EwayBillToolStripMenuItem1.Text = "Eway Bill"
        '
        'DownloadExcelToolStripMenuItem
        '
        Me.DownloadExcelToolStripMenuItem.Name = "DownloadExcelToolStripMenuItem"
        Me.DownloadExcelToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.DownloadExcelToolStripMenuItem.Text = "Download Excel"
        '
        'ReportToolStripMenuItem1
        '
        Me.ReportToolStripMenuItem1.Name = "ReportToolStripMenuItem1"
        Me.ReportToolStripMenuItem1.Size = New System.Drawing.Size(178, 22)
        Me.ReportToolStripMenuItem1.Text = "Report"
        '
        'ViewOfAccountToolStripMenuItem1
        '
        Me.ViewOfAccountToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProfitAndLossAcToolStripMenuItem})
        Me.ViewOfAccountToolStripMenuItem1.Name = "ViewOfAccountToolStripMenuItem1"
        Me.ViewOfAccountToolStripMenuItem1.Size = New System.Drawing.Size(259, 22)
        Me.ViewOfAccountToolStripMenuItem1.Text = "Final Account"
        '
        'ProfitAndLossAcToolStripMenuItem
        '
        Me.ProfitAndLossAcToolStripMenuItem.Name = "ProfitAndLossAcToolStripMenuItem"
        Me.ProfitAndLossAcToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ProfitAndLossAcToolStripMenuItem.Text = "Profit & Loss A/c"
        '
        'AccountSettleToolStripMenuItem
        '
        Me.AccountSettleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreditNoteReturnToolStripMenuItem, Me.DebitNotePurReturnToolStripMenuItem, Me.PurchaseOrderToolStripMenuItem, Me.EstimateInToolStripMenuItem, Me.EstimateOutToolStripMenuItem, Me.EstimateOutWhosaleToolStripMenuItem, Me.BreakageExpiryToolStripMenuItem})
        Me.AccountSettleToolStripMenuItem.Name = "AccountSettleToolStripMenuItem"
        Me.AccountSettleToolStripMenuItem.Size = New System.Drawing.Size(115, 20)
        Me.AccountSettleToolStripMenuItem.Text = "Account Settle"
        '
        'CreditNoteReturnToolStripMenuItem
        '
        Me.CreditNoteReturnToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem7, Me.NewWhosaleToolStripMenuItem, Me.TryToolStripMenuItem, Me.UpdateDeleteToolStripMenuItem5, Me.UpdateToolStripMenuItem4})
        Me.CreditNoteReturnToolStripMenuItem.Name = "CreditNoteReturnToolStripMenuItem"
        Me.CreditNoteReturnToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.CreditNoteReturnToolStripMenuItem.Text = "Credit Note (Sale Return)"
        '
        'NewToolStripMenuItem7
        '
        Me.NewToolStripMenuItem7.Name = "NewToolStripMenuItem7"
        Me.NewToolStripMenuItem7.ShowShortcutKeys = False
        Me.NewToolStripMenuItem7.Size = New System.Drawing.Size(268, 22)
        Me.NewToolStripMenuItem7.Text = "New Retail ( BILL)"
        '
        'NewWhosaleToolStripMenuItem
        '
        Me.NewWhosaleToolStripMenuItem.Name = "NewWhosaleToolStripMenuItem"
        Me.NewWhosaleToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.NewWhosaleToolStripMenuItem.Text = "New Whosale (BILL)"
        '
        'TryToolStripMenuItem
        '
        Me.TryToolStripMenuItem.Name = "TryToolStripMenuItem"
        Me.TryToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.TryToolStripMenuItem.Text = "New Whosale (EST)"
        '
        'UpdateDeleteToolStripMenuItem5
        '
        Me.UpdateDeleteToolStripMenuItem5.Name = "UpdateDeleteToolStripMenuItem5"
        Me.UpdateDeleteToolStripMenuItem5.Size = New System.Drawing.Size(268, 22)
        Me.UpdateDeleteToolStripMenuItem5.Text = "Update_Delete Retail(BILL)"
        '
        'UpdateToolStripMenuItem4
        '
        Me.UpdateToolStripMenuItem4.Name = "UpdateToolStripMenuItem4"
        Me.UpdateToolStripMenuItem4.Size = New System.Drawing.Size(268, 22)
        Me.UpdateToolStripMenuItem4.Text = "Update_Delete Whosale(BILL)"
        '
        'DebitNotePurReturnToolStripMenuItem
        '
        Me.DebitNotePurReturnToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem8, Me.UpdateDeleteToolStripMenuItem6})
        Me.DebitNotePurReturnToolStripMenuItem.Name = "DebitNotePurReturnToolStripMenuItem"
        Me.DebitNotePurReturnToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.DebitNotePurReturnToolStripMenuItem.Text = "Debit Note (Pur Return"
        '
        'NewToolStripMenuItem8
        '
        Me.NewToolStripMenuItem8.Name = "NewToolStripMenuItem8"
        Me.NewToolStripMenuItem8.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem8.Size = New System.Drawing.Size(171, 22)
        Me.NewToolStripMenuItem8.Text = "New"
        '
        'UpdateDeleteToolStripMenuItem6
        '
        Me.UpdateDeleteToolStripMenuItem6.Name = "UpdateDeleteToolStripMenuItem6"
        Me.UpdateDeleteToolStripMenuItem6.Size = New System.Drawing.Size(171, 22)
        Me.UpdateDeleteToolStripMenuItem6.Text = "Update_Delete"
        '
        'PurchaseOrderToolStripMenuItem
        '
        Me.PurchaseOrderToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem11, Me.UpdateDeleteToolStripMenuItem10})
        Me.PurchaseOrderToolStripMenuItem.Name = "PurchaseOrderToolStripMenuItem"
        Me.PurchaseOrderToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.PurchaseOrderToolStripMenuItem.Text = "Purchase Order"
        '
        'NewToolStripMenuItem11
        '
        Me.NewToolStripMenuItem11.Name = "NewToolStripMenuItem11"
        Me.NewToolStripMenuItem11.Size = New System.Drawing.Size(171, 22)
        Me.NewToolStripMenuItem11.Text = "New"
        '
        'UpdateDeleteToolStripMenuItem10
        '
        Me.UpdateDeleteToolStripMenuItem10.Name = "UpdateDeleteToolStripMenuItem10"
        Me.UpdateDeleteToolStripMenuItem10.Size = New System.Drawing.Size(171, 22)
        Me.UpdateDeleteToolStripMenuItem10.Text = "Update_Delete"
        '
        'EstimateInToolStripMenuItem
        '
        Me.EstimateInToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem12, Me.UpdateDeleteToolStripMenuItem11})
        Me.EstimateInToolStripMenuItem.Name = "EstimateInToolStripMenuItem"
        Me.EstimateInToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.EstimateInToolStripMenuItem.Text = "Stock In"
        '
        'NewToolStripMenuItem12
        '
        Me.NewToolStripMenuItem12.Name = "NewToolStripMenuItem12"
        Me.NewToolStripMenuItem12.Size = New System.Drawing.Size(171, 22)
        Me.NewToolStripMenuItem12.Text = "New"
        '
        'UpdateDeleteToolStripMenuItem11
        '
        Me.UpdateDeleteToolStripMenuItem11.Name = "UpdateDeleteToolStripMenuItem11"
        Me.UpdateDeleteToolStripMenuItem11.Size = New System.Drawing.Size(171, 22)
        Me.UpdateDeleteToolStripMenuItem11.Text = "Update_Delete"
        '
        'EstimateOutToolStripMenuItem
        '
        Me.EstimateOutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem13, Me.UpdateDeleteToolStripMenuItem12})
        Me.EstimateOutToolStripMenuItem.Name = "EstimateOutToolStripMenuItem"
        Me.EstimateOutToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.EstimateOutToolStripMenuItem.Text = "Stock Out Retail"
        '
        'NewToolStripMenuItem13
        '
        Me.NewToolStripMenuItem13.Name = "NewToolStripMenuItem13"
        Me.NewToolStripMenuItem13.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem13.Size = New System.Drawing.Size(171, 22)
        Me.NewToolStripMenuItem13.Text = "New"
        '
        'UpdateDeleteToolStripMenuItem12
        '
        Me.UpdateDeleteToolStripMenuItem12.Name = "UpdateDeleteToolStripMenuItem12"
        Me.UpdateDeleteToolStripMenuItem12.Size = New System.Drawing.Size(171, 22)
        Me.UpdateDeleteToolStripMenuItem12.Text = "Update_Delete"
        '
        'EstimateOutWhosaleToolStripMenuItem
        '
        Me.EstimateOutWhosaleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EntryToolStripMenuItem3, Me.UpdateToolStripMenuItem5, Me.StockOutPosToolStripMenuItem})
        Me.EstimateOutWhosaleToolStripMenuItem.Name = "EstimateOutWhosaleToolStripMenuItem"
        Me.EstimateOutWhosaleToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.EstimateOutWhosaleToolStripMenuItem.Text = "Stock Out Whosale"
        '
        'EntryToolStripMenuItem3
        '
        Me.EntryToolStripMenuItem3.Name = "EntryToolStripMenuItem3"
        Me.EntryToolStripMenuItem3.Size = New System.Drawing.Size(187, 22)
        Me.EntryToolStripMenuItem3.Text = "Entry"
        '
        'UpdateToolStripMenuItem5
        '
        Me.UpdateToolStripMenuItem5.Name = "UpdateToolStripMenuItem5"
        Me.UpdateToolStripMenuItem5.Size = New System.Drawing.Size(187, 22)
        Me.UpdateToolStripMenuItem5.Text = "Update"
        '
        'StockOutPosToolStripMenuItem
        '
        Me.StockOutPosToolStripMenuItem.Name = "StockOutPosToolStripMenuItem"
        Me.StockOutPosToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.StockOutPosToolStripMenuItem.Text = "Point of Stock out"
        '
        'BreakageExpiryToolStripMenuItem
        '
        Me.BreakageExpiryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem14, Me.UpdateDeleteToolStripMenuItem13})
        Me.BreakageExpiryToolStripMenuItem.Name = "BreakageExpiryToolStripMenuItem"
        Me.BreakageExpiryToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.BreakageExpiryToolStripMenuItem.Text = "Breakage/Expiry"
        '
        'NewToolStripMenuItem14
        '
        Me.NewToolStripMenuItem14.Name = "NewToolStripMenuItem14"
        Me.NewToolStripMenuItem14.Size = New System.Drawing.Size(171, 22)
        Me.NewToolStripMenuItem14.Text = "New"
        '
        'UpdateDeleteToolStripMenuItem13
        '
        Me.UpdateDeleteToolStripMenuItem13.Name = "UpdateDeleteToolStripMenuItem13"
        Me.UpdateDeleteToolStripMenuItem13.Size = New System.Drawing.Size(171, 22)
        Me.UpdateDeleteToolStripMenuItem13.Text = "Update_Delete"
        '
        'HrSetupToolStripMenuItem
        '
        Me.HrSetupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AttandanceSheetToolStripMenuItem, Me.CheckInToolStripMenuItem, Me.CheckOutToolStripMenuItem, Me.CheckInOutWithBalanceReportToolStripMenuItem, Me.CompanyMasterToolStripMenuItem, Me.LoanMasterToolStripMenuItem, Me.EmployeeNameEntryToolStripMenuItem, Me.EmployeeNameListToolStripMenuItem, Me.EmployeeListToolStripMenuItem, Me.LeaveMasterToolStripMenuItem, Me.HolidayMasterToolStripMenuItem, Me.SalaryPayToolStripMenuItem, Me.UsernameToolStripMenuItem, Me.EmployeeLedgerToolStripMenuItem, Me.DashboardToolStripMenuItem})
        Me.HrSetupToolStripMenuItem.Name = "HrSetupToolStripMenuItem"
        Me.HrSetupToolStripMenuItem.Size = New System.Drawing.Size(76, 20)
        Me.HrSetupToolStripMenuItem.Text = "Hr Setup"
        '
        'AttandanceSheetToolStripMenuItem
        '
        Me.AttandanceSheetToolStripMenuItem.Name = "AttandanceSheetToolStripMenuItem"
        Me.AttandanceSheetToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.AttandanceSheetToolStripMenuItem.Text = "Attandance Sheet"
        '
        'CheckInToolStripMenuItem
        '
        Me.CheckInToolStripMenuItem.Name = "CheckInToolStripMenuItem"
        Me.CheckInToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.CheckInToolStripMenuItem.Text = "Check in"
        '
        'CheckOutToolStripMenuItem
        '
        Me.CheckOutToolStripMenuItem.Name = "CheckOutToolStripMenuItem"
        Me.CheckOutToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.CheckOutToolStripMenuItem.Text = "check out"
        '
        'CheckInOutWithBalanceReportToolStripMenuItem
        '
        Me.CheckInOutWithBalanceReportToolStripMenuItem.Name = "CheckInOutWithBalanceReportToolStripMenuItem"
        Me.CheckInOutWithBalanceReportToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.CheckInOutWithBalanceReportToolStripMenuItem.Text = "Check In out With Balance Report"
        '
        'CompanyMasterToolStripMenuItem
        '
        Me.CompanyMasterToolStripMenuItem.Name = "CompanyMasterToolStripMenuItem"
        Me.CompanyMasterToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.CompanyMasterToolStripMenuItem.Text = "Company Master"
        '
        'LoanMasterToolStripMenuItem
        '
        Me.LoanMasterToolStripMenuItem.Name = "LoanMasterToolStripMenuItem"
        Me.LoanMasterToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.LoanMasterToolStripMenuItem.Text = "Loan Master"
        '
        'EmployeeNameEntryToolStripMenuItem
        '
        Me.EmployeeNameEntryToolStripMenuItem.Name = "EmployeeNameEntryToolStripMenuItem"
        Me.EmployeeNameEntryToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.EmployeeNameEntryToolStripMenuItem.Text = "Employee Name Entry"
        '
        'EmployeeNameListToolStripMenuItem
        '
        Me.EmployeeNameListToolStripMenuItem.Name = "EmployeeNameListToolStripMenuItem"
        Me.EmployeeNameListToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.EmployeeNameListToolStripMenuItem.Text = "Employee List"
        '
        'EmployeeListToolStripMenuItem
        '
        Me.EmployeeListToolStripMenuItem.Name = "EmployeeListToolStripMenuItem"
        Me.EmployeeListToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.EmployeeListToolStripMenuItem.Text = "Employee List"
        '
        'LeaveMasterToolStripMenuItem
        '
        Me.LeaveMasterToolStripMenuItem.Name = "LeaveMasterToolStripMenuItem"
        Me.LeaveMasterToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.LeaveMasterToolStripMenuItem.Text = "Leave Master"
        '
        'HolidayMasterToolStripMenuItem
        '
        Me.HolidayMasterToolStripMenuItem.Name = "HolidayMasterToolStripMenuItem"
        Me.HolidayMasterToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.HolidayMasterToolStripMenuItem.Text = "Holiday Master"
        '
        'SalaryPayToolStripMenuItem
        '
        Me.SalaryPayToolStripMenuItem.Name = "SalaryPayToolStripMenuItem"
        Me.SalaryPayToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.SalaryPayToolStripMenuItem.Text = "Salary Pay"
        '
        'UsernameToolStripMenuItem
        '
        Me.UsernameToolStripMenuItem.Name = "UsernameToolStripMenuItem"
        Me.UsernameToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.UsernameToolStripMenuItem.Text = "Username"
        '
        'EmployeeLedgerToolStripMenuItem
        '
        Me.EmployeeLedgerToolStripMenuItem.Name = "EmployeeLedgerToolStripMenuItem"
        Me.EmployeeLedgerToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.EmployeeLedgerToolStripMenuItem.Text = "Employee Ledger"
        '
        'DashboardToolStripMenuItem
        '
        Me.DashboardToolStripMenuItem.Name = "DashboardToolStripMenuItem"
        Me.DashboardToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.DashboardToolStripMenuItem.Text = "Dashboard"
        '
        'SettingToolStripMenuItem
        '
        Me.SettingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingToolStripMenuItem1, Me.ImportToolStripMenuItem, Me.ErrorSettingToolStripMenuItem, Me.MaintainDatabaseToolStripMenuItem, Me.EmailToolStripMenuItem, Me.WhatsAppToolStripMenuItem, Me.ListingToolStripMenuItem, Me.PrintSetupToolStripMenuItem})
        Me.SettingToolStripMenuItem.Name = "SettingToolStripMenuItem"
        Me.SettingToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.SettingToolStripMenuItem.Text = "Setting"
        '
        'SettingToolStripMenuItem1
        '
        Me.SettingToolStripMenuItem1.Name = "SettingToolStripMenuItem1"
        Me.SettingToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.SettingToolStripMenuItem1.Text = "Setting"
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemNameToolStripMenuItem1, Me.CompanyNameToolStripMenuItem, Me.PartyNameToolStripMenuItem, Me.StockImportFromPurchaseStockInToolStripMenuItem, Me.M2ClickToolStripMenuItem})
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ImportToolStripMenuItem.Text = "Import"
        '
        'ItemNameToolStripMenuItem1
        '
        Me.ItemNameToolStripMenuItem1.Name = "ItemNameToolStripMenuItem1"
        Me.ItemNameToolStripMenuItem1.Size = New System.Drawing.Size(321, 22)
        Me.ItemNameToolStripMenuItem1.Text = "Item name"
        '
        'CompanyNameToolStripMenuItem
        '
        Me.CompanyNameToolStripMenuItem.Name = "CompanyNameToolStripMenuItem"
        Me.CompanyNameToolStripMenuItem.Size = New System.Drawing.Size(321, 22)
        Me.CompanyNameToolStripMenuItem.Text = "Company Name"
        '
        'PartyNameToolStripMenuItem
        '
        Me.PartyNameToolStripMenuItem.Name = "PartyNameToolStripMenuItem"
        Me.PartyNameToolStripMenuItem.Size = New System.Drawing.Size(321, 22)
        Me.PartyNameToolStripMenuItem.Text = "Party Name"
        '
        'StockImportFromPurchaseStockInToolStripMenuItem
        '
        Me.StockImportFromPurchaseStockInToolStripMenuItem.Name = "StockImportFromPurchaseStockInToolStripMenuItem"
        Me.StockImportFromPurchaseStockInToolStripMenuItem.Size = New System.Drawing.Size(321, 22)
        Me.StockImportFromPurchaseStockInToolStripMenuItem.Text = "Stock Import From Purchase(Stock In)"
        '
        'M2ClickToolStripMenuItem
        '
        Me.M2ClickToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemToolStripMenuItem, Me.StockToolStripMenuItem1})
        Me.M2ClickToolStripMenuItem.Name = "M2ClickToolStripMenuItem"
        Me.M2ClickToolStripMenuItem.Size = New System.Drawing.Size(321, 22)
        Me.M2ClickToolStripMenuItem.Text = "M 2 Click"
        '
        'ItemToolStripMenuItem
        '
        Me.ItemToolStripMenuItem.Name = "ItemToolStripMenuItem"
        Me.ItemToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.ItemToolStripMenuItem.Text = "Item"
        '
        'StockToolStripMenuItem1
        '
        Me.StockToolStripMenuItem1.Name = "StockToolStripMenuItem1"
        Me.StockToolStripMenuItem1.Size = New System.Drawing.Size(111, 22)
        Me.StockToolStripMenuItem1.Text = "Stock"
        '
        'ErrorSettingToolStripMenuItem
        '
        Me.ErrorSettingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FinencialYearDateToolStripMenuItem, Me.DeleteDublicateBatchToolStripMenuItem, Me.DeleteDublicateItemNameToolStripMenuItem, Me.DeleteDublicateAccountNameToolStripMenuItem, Me.AccountNameDbnullUpdateToolStripMenuItem, Me.ProductNameDbnullUpdateToolStripMenuItem1, Me.ProductNameDbnullUpdateToolStripMenuItem, Me.ProductConvtStrip0To1ToolStripMenuItem, Me.ProductPackConvert1ToolStripMenuItem, Me.UpdateProductSerialNoToolStripMenuItem, Me.UToolStripMenuItem, Me.DeletePurchaseItemDublicateToolStripMenuItem, Me.DeleteSaleWholsaleBillEntryToolStripMenuItem, Me.DublicateSaleWholsaleBillEntryDeleteToolStripMenuItem, Me.ItemNameZeroPack0ToolStripMenuItem, Me.RetailStockPackAndAmtToolStripMenuItem, Me.RetailBillGstAmtToolStripMenuItem, Me.StockInoutPackingShowToolStripMenuItem, Me.ReplaceToolStripMenuItem, Me.ExpiryUpdateToolStripMenuItem, Me.DeleteBillByForceToolStripMenuItem, Me.NetPurRateUpdateInStockValueToolStripMenuItem, Me.ProductBatchBlanckReportToolStripMenuItem, Me.Remarks0AutoBlankToolStripMenuItem})
        Me.ErrorSettingToolStripMenuItem.Name = "ErrorSettingToolStripMenuItem"
        Me.ErrorSettingToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ErrorSettingToolStripMenuItem.Text = "Error Setting"
        '
        'FinencialYearDateToolStripMenuItem
        '
        Me.FinencialYearDateToolStripMenuItem.Name = "FinencialYearDateToolStripMenuItem"
        Me.FinencialYearDateToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.FinencialYearDateToolStripMenuItem.Text = "Financial Year Date"
        '
        'DeleteDublicateBatchToolStripMenuItem
        '
        Me.DeleteDublicateBatchToolStripMenuItem.Name = "DeleteDublicateBatchToolStripMenuItem"
        Me.DeleteDublicateBatchToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.DeleteDublicateBatchToolStripMenuItem.Text = "Delete Dublicate Batch"
        '
        'DeleteDublicateItemNameToolStripMenuItem
        '
        Me.DeleteDublicateItemNameToolStripMenuItem.Name = "DeleteDublicateItemNameToolStripMenuItem"
        Me.DeleteDublicateItemNameToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.DeleteDublicateItemNameToolStripMenuItem.Text = "Delete Dublicate Item Name"
        '
        'DeleteDublicateAccountNameToolStripMenuItem
        '
        Me.DeleteDublicateAccountNameToolStripMenuItem.Name = "DeleteDublicateAccountNameToolStripMenuItem"
        Me.DeleteDublicateAccountNameToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.DeleteDublicateAccountNameToolStripMenuItem.Text = "Delete Dublicate Account Name"
        '
        'AccountNameDbnullUpdateToolStripMenuItem
        '
        Me.AccountNameDbnullUpdateToolStripMenuItem.Name = "AccountNameDbnullUpdateToolStripMenuItem"
        Me.AccountNameDbnullUpdateToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.AccountNameDbnullUpdateToolStripMenuItem.Text = "Account Name dbnull Update"
        '
        'ProductNameDbnullUpdateToolStripMenuItem1
        '
        Me.ProductNameDbnullUpdateToolStripMenuItem1.Name = "ProductNameDbnullUpdateToolStripMenuItem1"
        Me.ProductNameDbnullUpdateToolStripMenuItem1.Size = New System.Drawing.Size(491, 22)
        Me.ProductNameDbnullUpdateToolStripMenuItem1.Text = "Product Name dbnull Update"
        '
        'ProductNameDbnullUpdateToolStripMenuItem
        '
        Me.ProductNameDbnullUpdateToolStripMenuItem.Name = "ProductNameDbnullUpdateToolStripMenuItem"
        Me.ProductNameDbnullUpdateToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.ProductNameDbnullUpdateToolStripMenuItem.Text = "Product Name Sno And dbnull Update"
        '
        'ProductConvtStrip0To1ToolStripMenuItem
        '
        Me.ProductConvtStrip0To1ToolStripMenuItem.Name = "ProductConvtStrip0To1ToolStripMenuItem"
        Me.ProductConvtStrip0To1ToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.ProductConvtStrip0To1ToolStripMenuItem.Text = "Product Convt Strip 0  To 1(Whosale And Retail)"
        '
        'ProductPackConvert1ToolStripMenuItem
        '
        Me.ProductPackConvert1ToolStripMenuItem.Name = "ProductPackConvert1ToolStripMenuItem"
        Me.ProductPackConvert1ToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.ProductPackConvert1ToolStripMenuItem.Text = "Product pack Convert 1(Only Whosale Type)"
        '
        'UpdateProductSerialNoToolStripMenuItem
        '
        Me.UpdateProductSerialNoToolStripMenuItem.Name = "UpdateProductSerialNoToolStripMenuItem"
        Me.UpdateProductSerialNoToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.UpdateProductSerialNoToolStripMenuItem.Text = "Update Product Serial No"
        '
        'UToolStripMenuItem
        '
        Me.UToolStripMenuItem.Name = "UToolStripMenuItem"
        Me.UToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.UToolStripMenuItem.Text = "Update o Batch All Item"
        '
        'DeletePurchaseItemDublicateToolStripMenuItem
        '
        Me.DeletePurchaseItemDublicateToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DeletePurchaseItemDublicateToolStripMenuItem.Name = "DeletePurchaseItemDublicateToolStripMenuItem"
        Me.DeletePurchaseItemDublicateToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.DeletePurchaseItemDublicateToolStripMenuItem.Text = "Dublicate Delete Purchase Item"
        '
        'DeleteSaleWholsaleBillEntryToolStripMenuItem
        '
        Me.DeleteSaleWholsaleBillEntryToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DeleteSaleWholsaleBillEntryToolStripMenuItem.Name = "DeleteSaleWholsaleBillEntryToolStripMenuItem"
        Me.DeleteSaleWholsaleBillEntryToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.DeleteSaleWholsaleBillEntryToolStripMenuItem.Text = "Dublicate Delete wholsale(Pakka),Wholsale(Stock Out) Bill Entry"
        '
        'DublicateSaleWholsaleBillEntryDeleteToolStripMenuItem
        '
        Me.DublicateSaleWholsaleBillEntryDeleteToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DublicateSaleWholsaleBillEntryDeleteToolStripMenuItem.Name = "DublicateSaleWholsaleBillEntryDeleteToolStripMenuItem"
        Me.DublicateSaleWholsaleBillEntryDeleteToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.DublicateSaleWholsaleBillEntryDeleteToolStripMenuItem.Text = "Dublicate Delete Retail(Pakka),Retail(Stock Out) Bill Entry"
        '
        'ItemNameZeroPack0ToolStripMenuItem
        '
        Me.ItemNameZeroPack0ToolStripMenuItem.Name = "ItemNameZeroPack0ToolStripMenuItem"
        Me.ItemNameZeroPack0ToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.ItemNameZeroPack0ToolStripMenuItem.Text = "Purchase zero pack = 0"
        '
        'RetailStockPackAndAmtToolStripMenuItem
        '
        Me.RetailStockPackAndAmtToolStripMenuItem.Name = "RetailStockPackAndAmtToolStripMenuItem"
        Me.RetailStockPackAndAmtToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.RetailStockPackAndAmtToolStripMenuItem.Text = "Retail Stock Pack And Amt(Item)"
        '
        'RetailBillGstAmtToolStripMenuItem
        '
        Me.RetailBillGstAmtToolStripMenuItem.Name = "RetailBillGstAmtToolStripMenuItem"
        Me.RetailBillGstAmtToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.RetailBillGstAmtToolStripMenuItem.Text = "Retail Bill Gst Amt"
        '
        'StockInoutPackingShowToolStripMenuItem
        '
        Me.StockInoutPackingShowToolStripMenuItem.Name = "StockInoutPackingShowToolStripMenuItem"
        Me.StockInoutPackingShowToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.StockInoutPackingShowToolStripMenuItem.Text = "Stock In-out Packing Show"
        '
        'ReplaceToolStripMenuItem
        '
        Me.ReplaceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BillToolStripMenuItem, Me.InvoiceNoToolStripMenuItem, Me.BillRateToolStripMenuItem, Me.ReplaceDublicateBillNoWithSeriesToolStripMenuItem, Me.OpticalItemNameToolStripMenuItem, Me.SaleposItemToolStripMenuItem, Me.RetailSaleItemToolStripMenuItem, Me.ReplaceEntryNo2IToolStripMenuItem, Me.AllExpDate1111111Or111111Convert2023YearOneTimeToolStripMenuItem})
        Me.ReplaceToolStripMenuItem.Name = "ReplaceToolStripMenuItem"
        Me.ReplaceToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.ReplaceToolStripMenuItem.Text = "Replace"
        '
        'BillToolStripMenuItem
        '
        Me.BillToolStripMenuItem.Name = "BillToolStripMenuItem"
        Me.BillToolStripMenuItem.Size = New System.Drawing.Size(484, 22)
        Me.BillToolStripMenuItem.Text = "Bill Purchase_Stock In"
        '
        'InvoiceNoToolStripMenuItem
        '
        Me.InvoiceNoToolStripMenuItem.Name = "InvoiceNoToolStripMenuItem"
        Me.InvoiceNoToolStripMenuItem.Size = New System.Drawing.Size(484, 22)
        Me.InvoiceNoToolStripMenuItem.Text = "Replace BIll No One By One"
        '
        'BillRateToolStripMenuItem
        '
        Me.BillRateToolStripMenuItem.Name = "BillRateToolStripMenuItem"
        Me.BillRateToolStripMenuItem.Size = New System.Drawing.Size(484, 22)
        Me.BillRateToolStripMenuItem.Text = "Bill Rate"
        '
        'ReplaceDublicateBillNoWithSeriesToolStripMenuItem
        '
        Me.ReplaceDublicateBillNoWithSeriesToolStripMenuItem.Name = "ReplaceDublicateBillNoWithSeriesToolStripMenuItem"
        Me.ReplaceDublicateBillNoWithSeriesToolStripMenuItem.Size = New System.Drawing.Size(484, 22)
        Me.ReplaceDublicateBillNoWithSeriesToolStripMenuItem.Text = "Replace Dublicate Bill No With Series"
        '
        'OpticalItemNameToolStripMenuItem
        '
        Me.OpticalItemNameToolStripMenuItem.Name = "OpticalItemNameToolStripMenuItem"
        Me.OpticalItemNameToolStripMenuItem.Size = New System.Drawing.Size(484, 22)
        Me.OpticalItemNameToolStripMenuItem.Text = "Optical item name"
        '
        'SaleposItemToolStripMenuItem
        '
        Me.SaleposItemToolStripMenuItem.Name = "SaleposItemToolStripMenuItem"
        Me.SaleposItemToolStripMenuItem.Size = New System.Drawing.Size(484, 22)
        Me.SaleposItemToolStripMenuItem.Text = "Sale/pos item Wholsale And Retails"
        '
        'RetailSaleItemToolStripMenuItem
        '
        Me.RetailSaleItemToolStripMenuItem.Name = "RetailSaleItemToolStripMenuItem"
        Me.RetailSaleItemToolStripMenuItem.Size = New System.Drawing.Size(484, 22)
        Me.RetailSaleItemToolStripMenuItem.Text = "Purchase And Estimate"
        '
        'ReplaceEntryNo2IToolStripMenuItem
        '
        Me.ReplaceEntryNo2IToolStripMenuItem.Name = "ReplaceEntryNo2IToolStripMenuItem"
        Me.ReplaceEntryNo2IToolStripMenuItem.Size = New System.Drawing.Size(484, 22)
        Me.ReplaceEntryNo2IToolStripMenuItem.Text = "lll"
        '
        'AllExpDate1111111Or111111Convert2023YearOneTimeToolStripMenuItem
        '
        Me.AllExpDate1111111Or111111Convert2023YearOneTimeToolStripMenuItem.Name = "AllExpDate1111111Or111111Convert2023YearOneTimeToolStripMenuItem"
        Me.AllExpDate1111111Or111111Convert2023YearOneTimeToolStripMenuItem.Size = New System.Drawing.Size(484, 22)
        Me.AllExpDate1111111Or111111Convert2023YearOneTimeToolStripMenuItem.Text = "All Exp Date (11/11111 or 11-1111) Convert 2023 Year One Time"
        '
        'ExpiryUpdateToolStripMenuItem
        '
        Me.ExpiryUpdateToolStripMenuItem.Name = "ExpiryUpdateToolStripMenuItem"
        Me.ExpiryUpdateToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.ExpiryUpdateToolStripMenuItem.Text = "Expiry Update"
        '
        'DeleteBillByForceToolStripMenuItem
        '
        Me.DeleteBillByForceToolStripMenuItem.Name = "DeleteBillByForceToolStripMenuItem"
        Me.DeleteBillByForceToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.DeleteBillByForceToolStripMenuItem.Text = "Delete Bill ( By Force )"
        '
        'NetPurRateUpdateInStockValueToolStripMenuItem
        '
        Me.NetPurRateUpdateInStockValueToolStripMenuItem.Name = "NetPurRateUpdateInStockValueToolStripMenuItem"
        Me.NetPurRateUpdateInStockValueToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.NetPurRateUpdateInStockValueToolStripMenuItem.Text = "Net Pur Rate Update In Stock Value"
        '
        'ProductBatchBlanckReportToolStripMenuItem
        '
        Me.ProductBatchBlanckReportToolStripMenuItem.Name = "ProductBatchBlanckReportToolStripMenuItem"
        Me.ProductBatchBlanckReportToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.ProductBatchBlanckReportToolStripMenuItem.Text = "Product Batch Blanck Report"
        '
        'Remarks0AutoBlankToolStripMenuItem
        '
        Me.Remarks0AutoBlankToolStripMenuItem.Name = "Remarks0AutoBlankToolStripMenuItem"
        Me.Remarks0AutoBlankToolStripMenuItem.Size = New System.Drawing.Size(491, 22)
        Me.Remarks0AutoBlankToolStripMenuItem.Text = "Remarks ' 0 ' Auto Blank in Sale"
        '
        'MaintainDatabaseToolStripMenuItem
        '
        Me.MaintainDatabaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllToolStripMenuItem, Me.StockCurrentToolStripMenuItem, Me.BalanceToolStripMenuItem, Me.RegistrationToolStripMenuItem, Me.StockSelectedProductToolStripMenuItem})
        Me.MaintainDatabaseToolStripMenuItem.Name = "MaintainDatabaseToolStripMenuItem"
        Me.MaintainDatabaseToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.MaintainDatabaseToolStripMenuItem.Text = "Maintain Database"
        '
        'AllToolStripMenuItem
        '
        Me.AllToolStripMenuItem.Name = "AllToolStripMenuItem"
        Me.AllToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.AllToolStripMenuItem.Text = "Stock Over All"
        '
        'StockCurrentToolStripMenuItem
        '
        Me.StockCurrentToolStripMenuItem.Name = "StockCurrentToolStripMenuItem"
        Me.StockCurrentToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.StockCurrentToolStripMenuItem.Text = "Stock Current"
        '
        'BalanceToolStripMenuItem
        '
        Me.BalanceToolStripMenuItem.Name = "BalanceToolStripMenuItem"
        Me.BalanceToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.BalanceToolStripMenuItem.Text = "Balance"
        '
        'RegistrationToolStripMenuItem
        '
        Me.RegistrationToolStripMenuItem.Name = "RegistrationToolStripMenuItem"
        Me.RegistrationToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.RegistrationToolStripMenuItem.Text = "Registration"
        '
        'StockSelectedProductToolStripMenuItem
        '
        Me.StockSelectedProductToolStripMenuItem.Name = "StockSelectedProductToolStripMenuItem"
        Me.StockSelectedProductToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.StockSelectedProductToolStripMenuItem.Text = "Stock Selected Product"
        '
        'EmailToolStripMenuItem
        '
        Me.EmailToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetupToolStripMenuItem, Me.NewSendToolStripMenuItem})
        Me.EmailToolStripMenuItem.Name = "EmailToolStripMenuItem"
        Me.EmailToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.EmailToolStripMenuItem.Text = "Email"
        '
        'SetupToolStripMenuItem
        '
        Me.SetupToolStripMenuItem.Name = "SetupToolStripMenuItem"
        Me.SetupToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.SetupToolStripMenuItem.Text = "Setup"
        '
        'NewSendToolStripMenuItem
        '
        Me.NewSendToolStripMenuItem.Name = "NewSendToolStripMenuItem"
        Me.NewSendToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.NewSendToolStripMenuItem.Text = "New Send"
        '
        'WhatsAppToolStripMenuItem
        '
        Me.WhatsAppToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewItemToolStripMenuItem, Me.WhatssAppApiDownloadToolStripMenuItem, Me.WhatssAppApplicationDownloadToolStripMenuItem})
        Me.WhatsAppToolStripMenuItem.Name = "WhatsAppToolStripMenuItem"
        Me.WhatsAppToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.WhatsAppToolStripMenuItem.Text = "What's App"
        '
        'NewItemToolStripMenuItem
        '
        Me.NewItemToolStripMenuItem.Name = "NewItemToolStripMenuItem"
        Me.NewItemToolStripMenuItem.Size = New System.Drawing.Size(307, 22)
        Me.NewItemToolStripMenuItem.Text = "New Item"
        '
        'WhatssAppApiDownloadToolStripMenuItem
        '
        Me.WhatssAppApiDownloadToolStripMenuItem.Name = "WhatssAppApiDownloadToolStripMenuItem"
        Me.WhatssAppApiDownloadToolStripMenuItem.Size = New System.Drawing.Size(307, 22)
        Me.WhatssAppApiDownloadToolStripMenuItem.Text = "whats's App Api (Download)"
        '
        'WhatssAppApplicationDownloadToolStripMenuItem
        '
        Me.WhatssAppApplicationDownloadToolStripMenuItem.Name = "WhatssAppApplicationDownloadToolStripMenuItem"
        Me.WhatssAppApplicationDownloadToolStripMenuItem.Size = New System.Drawing.Size(307, 22)
        Me.WhatssAppApplicationDownloadToolStripMenuItem.Text = "Whats's App Application (Download)"
        '
        'ListingToolStripMenuItem
        '
        Me.ListingToolStripMenuItem.Name = "ListingToolStripMenuItem"
        Me.ListingToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ListingToolStripMenuItem.Text = "Listing"
        '
        'PrintSetupToolStripMenuItem
        '
        Me.PrintSetupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CuiToolStripMenuItem})
        Me.PrintSetupToolStripMenuItem.Name = "PrintSetupToolStripMenuItem"
        Me.PrintSetupToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.PrintSetupToolStripMenuItem.Text = "Print Setup"
        '
        'CuiToolStripMenuItem
        '
        Me.CuiToolStripMenuItem.Name = "CuiToolStripMenuItem"
        Me.CuiToolStripMenuItem.Size = New System.Drawing.Size(98, 22)
        Me.CuiToolStripMenuItem.Text = "CUI"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.Yellow
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(114, 20)
        Me.ToolStripMenuItem1.Text = "Help For Work,"
        '
        'WhatsAppToolStripMenuItem1
        '
        Me.WhatsAppToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.WhatsAppToolStripMenuItem1.ForeColor = System.Drawing.Color.Yellow
        Me.WhatsAppToolStripMenuItem1.Name = "WhatsAppToolStripMenuItem1"
        Me.WhatsAppToolStripMenuItem1.Size = New System.Drawing.Size(90, 20)
        Me.WhatsAppToolStripMenuItem1.Text = "What's App"
        '
        'CloseSoftwreToolStripMenuItem
        '
        Me.CloseSoftwreToolStripMenuItem.Name = "CloseSoftwreToolStripMenuItem"
        Me.CloseSoftwreToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.CloseSoftwreToolStripMenuItem.Text = "Exit ...."
        '
        'Button14
        '
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Maroon
        Me.Button14.Location = New System.Drawing.Point(3, 236)
        Me.Button14.Margin = New System.Windows.Forms.Padding(2)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(109, 24)
        Me.Button14.TabIndex = 14
        Me.Button14.Text = "Product History"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'btnsalereportretail
        '
        Me.btnsalereportretail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnsalereportretail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsalereportretail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsalereportretail.ForeColor = System.Drawing.Color.Maroon
        Me.btnsalereportretail.Location = New System.Drawing.Point(3, 262)
        Me.btnsalereportretail.Margin = New System.Windows.Forms.Padding(2)
        Me.btnsalereportretail.Name = "btnsalereportretail"
        Me.btnsalereportretail.Size = New System.Drawing.Size(109, 27)
        Me.btnsalereportretail.TabIndex = 13
        End Sub
    End Class
