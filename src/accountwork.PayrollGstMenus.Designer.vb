Partial Class accountwork
    Inherits System.Windows.Forms.Form

    Friend WithEvents HolidayMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalaryPayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsernameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmployeeLedgerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PartyCustomerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PersonStaffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompanyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SytemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TakeJobToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveJobToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VENDERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COMPANYToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GstTollsDownloadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RetailStockPackAndAmtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RetailBillGstAmtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblusername As System.Windows.Forms.Label
    Friend WithEvents StockValueBatchWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EinvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EwayBIllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockStatmentToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstimateOutWhosaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EntryToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OutstandingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AreaWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PartyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BillWiseWToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BillWiseRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmployeeListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DashboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemDiscountSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EntryToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BankNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AARTHWORKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JournalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EntryToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateDeleteToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoLinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProductNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
