Partial Class accountwork
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupWiseSaleReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HsnAndGstUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Gstr2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurchaseOrderToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateDeleteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaleOrdrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhatsAppToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeletePurchaseItemDublicateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VanLoadingReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label6path As System.Windows.Forms.Label
    Friend WithEvents ItemNameZeroPack0ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblaccounttype As System.Windows.Forms.Label
    Friend WithEvents Gstr1HToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatientRegistrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BalanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegistrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewWhosaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateBillWithEstimateSaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HrSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AttandanceSheetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckInToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckOutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckInOutWithBalanceReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompanyMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoanMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmployeeNameEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeaveMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
