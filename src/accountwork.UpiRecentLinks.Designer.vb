Partial Class accountwork
    Inherits System.Windows.Forms.Form

    Friend WithEvents NewToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateDeleteToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaleReportToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DuesReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DailyIncomeExpensesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EwayBillToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DownloadExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NetPurRateUpdateInStockValueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PointOfSaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DunlicateBarcodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DATETIMEPIKER1today As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents txtupiname As System.Windows.Forms.TextBox
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents txtpayername As System.Windows.Forms.TextBox
    Friend WithEvents QuotationToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhatsAppToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaleToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurchaseToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button9pop As System.Windows.Forms.Button
    Friend WithEvents StockOutPosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents OpticalItemNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaleposItemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RetailSaleItemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfferTagPrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GodownBranchReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents linksalewho As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
End Class
