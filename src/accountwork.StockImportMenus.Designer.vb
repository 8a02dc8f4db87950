Partial Class accountwork
    Inherits System.Windows.Forms.Form

    Friend WithEvents UpdateToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BillingCashReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox7foradd As System.Windows.Forms.PictureBox
    Friend WithEvents homepicadd1 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents StockImportFromPurchaseStockInToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportBillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurchaseStockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaleStockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpeningStockImportByExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurBillImportStockoutTransferToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpticalBillingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProductPackConvert1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblpcnamewithdate As System.Windows.Forms.Label
    Friend WithEvents lblsoftwarecodeopen As System.Windows.Forms.Label
    Friend WithEvents ProductNameDbnullUpdateToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockInoutPackingShowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReplaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InvoiceNoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockSelectedProductToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExpiryUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents New1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents M2ClickToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PriceListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateWiseWhosaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProfitBillWisewithoutTaxWhosaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BillRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteBillByForceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReplaceDublicateBillNoWithSeriesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentStockUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EntryToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProductCompanyGroupWiseSummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProductCompanyGroupWiseSummaryToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
