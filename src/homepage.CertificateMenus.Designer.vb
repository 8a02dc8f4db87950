Partial Class homepage
    Inherits System.Windows.Forms.Form

    Friend WithEvents NewToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateDeleteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CertificateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BirthCertificateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MedicalCertificateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MedicalFitnessCertificateToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MedicalFitnessCertificateForm1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MedicalFitnessCertificateForm1AARMSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeathCertificateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DoctorPrecribeWithHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UltrasoundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PathologyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents EmployLedzerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AttandanceSheetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatientTestDrNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label26dataname As System.Windows.Forms.Label
    Friend WithEvents ReceiveSampleTestWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BranchNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SampleReportGroupWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SampleReportGroupWiseToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OldToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SampleReportPaidAmtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IpdServiceViewGroupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupReportSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupReportSetupToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RePrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupNameUnderEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BarcodePrintingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PersonWiseTestWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbltime As System.Windows.Forms.TextBox
End Class
