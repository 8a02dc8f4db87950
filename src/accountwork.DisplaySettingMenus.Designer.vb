Partial Class accountwork
    Inherits System.Windows.Forms.Form

    Friend WithEvents UpdateDeleteToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DebitNotePurReturnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateDeleteToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurchaseOrderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateDeleteToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstimateInToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateDeleteToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstimateOutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateDeleteToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BreakageExpiryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateDeleteToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisplayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaleReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PartyAndItemWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurchaseReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BillWiseAndSupplierWiseToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemWiseAndSupplierWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceiptAndVoucherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LedgerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupAccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HqtAccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PersonAccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaleOrderQuatationReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BillWiseWithPartyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemWiseWithPartyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurOrderReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemWiseWithSupploerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemNameToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompanyNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PartyNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErrorSettingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteDublicateBatchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteDublicateItemNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteDublicateAccountNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
