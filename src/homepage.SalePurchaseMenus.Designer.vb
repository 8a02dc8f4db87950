Partial Class homepage
    Inherits System.Windows.Forms.Form

    Friend WithEvents EditAndDeleteToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DoctorNameToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoodsAndServiceTaxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Gstr1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PackaeSeupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblpcnamewithdate As System.Windows.Forms.Label
    Friend WithEvents OpeningStockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MedicineAccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaleToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModiyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MedicineUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SampleEssorSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaymentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceiptToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VoucherToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CountraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaymentUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurchaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommissionEntryDoctorAndTestWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SingleDoctorWilseAsPrDoctorNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DayBookToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaleReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurReportToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BillWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BillWiseToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreditNoteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreditNoteReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceiptsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ProductHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Linkpatientreport As System.Windows.Forms.LinkLabel
    Friend WithEvents PurchaseReturnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
End Class
