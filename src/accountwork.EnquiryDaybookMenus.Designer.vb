Partial Class accountwork
    Inherits System.Windows.Forms.Form

    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel13 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel14 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents NewGiveAndReturnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DirectBillOtherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Gstr3bToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CredinoteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Gstr9bToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewHsnHasCodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CuiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockValueBatchWise2025NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnstockreportwhoerp2025 As System.Windows.Forms.Button
    Friend WithEvents lblsofwaretype As System.Windows.Forms.Label
    Friend WithEvents lblcompanywebsite As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblcompanyemail As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents EmployeeNameListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReplaceEntryNo2IToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllExpDate1111111Or111111Convert2023YearOneTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProductBatchBlanckReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceiptToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteSaleWholsaleBillEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DublicateSaleWholsaleBillEntryDeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CollectionHeadQuaterWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CollectionHeadQuaterWiseSummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnqueryEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VenderAccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblcityname As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents OpeningCashEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DayBookToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdminWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockStatmentDateWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblserviceprovicerdetails As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DoctorAndCustoemrRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
