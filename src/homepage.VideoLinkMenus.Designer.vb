Partial Class homepage
    Inherits System.Windows.Forms.Form

    Friend WithEvents NewOPDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaintainDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NetTestBookingReportCommToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhatssAppToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BalanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoLinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoLinkToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoLinkToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoLinkToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoLinkToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoLinkToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Entry2023ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HsnAndGstUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DashboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents NewItemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnregistratonwithopd As System.Windows.Forms.Button
    Friend WithEvents DATETIMEPIKER1today As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker3to As System.Windows.Forms.DateTimePicker
    Friend WithEvents PictureBox7foradd As System.Windows.Forms.PictureBox
    Friend WithEvents homepicadd1 As System.Windows.Forms.Label
    Friend WithEvents DischargeBillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatientDocumentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EntryDateWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateDeleteToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JournalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateDeleteToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents DamaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AdviceMedicineSetupToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AdviceMedicineSetupTreatmentGivenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label30 As Label
    Friend WithEvents txtpatientno As TextBox
    Friend WithEvents lblsoftwarecodeopen As Label
    Friend WithEvents ReprintToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents SampleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RegistrationToolStripMenuItem4 As ToolStripMenuItem
End Class
