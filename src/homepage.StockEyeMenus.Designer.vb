Partial Class homepage
    Inherits System.Windows.Forms.Form

    Friend WithEvents ReceiptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiDeleteingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents DonectionReceiptEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DischargeSummaryEyeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentStockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockReportBatchWise2023ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DoctorPrescribeEyeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblstatename As System.Windows.Forms.Label
    Friend WithEvents ReceiptSampleEntryToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PathoTestTransferToHospitalTestListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents DrConsltantReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IPDSERVICEToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZeroRegNoErrorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatientLabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DischargeSummaryDublicateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdviceMedicineQtyMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DublicateTestNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuatationEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DischargeSummaryToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockOutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateDeleteToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConsolidatedSummaryBillToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErrorAlertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OPDToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IPDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SingleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoneyReceiptToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents lblcityname As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CertificateReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BirthCertificateToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DaithCertificateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DamaLamaCertificateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
