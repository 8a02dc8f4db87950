Partial Class homepage
    Inherits System.Windows.Forms.Form

    Friend WithEvents UpdateToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LedzerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdviceMedicineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportAndUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DoctorPrecribeReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OPDBIllReportAndUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DischargeSummaryReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DischargeBillReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SampleReportPatientWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SampleReportTestWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VoucherEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VoucherReportUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SampleReportUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateDeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DublicateRegNoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceiptSampleEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateAndDeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdviceMedicineTimeTableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SPLREToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IPDPatientReportDateWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IPDDUESSUMMARYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NormalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BedTransferToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceiptVoucherWithCashBankToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DischargeBillNewPrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
