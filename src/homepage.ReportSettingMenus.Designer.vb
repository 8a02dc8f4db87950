Partial Class homepage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'UltrasoundToolStripMenuItem
        '
        Me.UltrasoundToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.UltrasoundToolStripMenuItem.Text = "Ultrasound"
        '
        'PatientWiseTestReportToolStripMenuItem
        '
        Me.PatientWiseTestReportToolStripMenuItem.Name = "PatientWiseTestReportToolStripMenuItem"
        Me.PatientWiseTestReportToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.PatientWiseTestReportToolStripMenuItem.Text = "Patient Wise Test Report"
        '
        'XRayReportEntryToolStripMenuItem
        '
        Me.XRayReportEntryToolStripMenuItem.Name = "XRayReportEntryToolStripMenuItem"
        Me.XRayReportEntryToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.XRayReportEntryToolStripMenuItem.Text = "X-Ray Report Entry"
        '
        'XRayReportToolStripMenuItem
        '
        Me.XRayReportToolStripMenuItem.Name = "XRayReportToolStripMenuItem"
        Me.XRayReportToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.XRayReportToolStripMenuItem.Text = "X-Ray Report Show"
        '
        'EasyReportEntryToolStripMenuItem
        '
        Me.EasyReportEntryToolStripMenuItem.Name = "EasyReportEntryToolStripMenuItem"
        Me.EasyReportEntryToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.EasyReportEntryToolStripMenuItem.Text = "Easy Report Entry"
        '
        'CertificateToolStripMenuItem
        '
        Me.CertificateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BirthCertificateToolStripMenuItem, Me.DamaToolStripMenuItem, Me.MedicalCertificateToolStripMenuItem, Me.MedicalFitnessCertificateToolStripMenuItem1, Me.MedicalFitnessCertificateForm1ToolStripMenuItem, Me.MedicalFitnessCertificateForm1AARMSToolStripMenuItem, Me.DeathCertificateToolStripMenuItem, Me.VaccineCertificateToolStripMenuItem})
        Me.CertificateToolStripMenuItem.Name = "CertificateToolStripMenuItem"
        Me.CertificateToolStripMenuItem.Size = New System.Drawing.Size(89, 20)
        Me.CertificateToolStripMenuItem.Text = "Certificate"
        '
        'BirthCertificateToolStripMenuItem
        '
        Me.BirthCertificateToolStripMenuItem.Name = "BirthCertificateToolStripMenuItem"
        Me.BirthCertificateToolStripMenuItem.Size = New System.Drawing.Size(325, 22)
        Me.BirthCertificateToolStripMenuItem.Text = "Birth Certificate"
        '
        'DamaToolStripMenuItem
        '
        Me.DamaToolStripMenuItem.Name = "DamaToolStripMenuItem"
        Me.DamaToolStripMenuItem.Size = New System.Drawing.Size(325, 22)
        Me.DamaToolStripMenuItem.Text = "Dama / Lama Certificate"
        '
        'MedicalCertificateToolStripMenuItem
        '
        Me.MedicalCertificateToolStripMenuItem.Name = "MedicalCertificateToolStripMenuItem"
        Me.MedicalCertificateToolStripMenuItem.Size = New System.Drawing.Size(325, 22)
        Me.MedicalCertificateToolStripMenuItem.Text = "Medical Certificate"
        '
        'MedicalFitnessCertificateToolStripMenuItem1
        '
        Me.MedicalFitnessCertificateToolStripMenuItem1.Name = "MedicalFitnessCertificateToolStripMenuItem1"
        Me.MedicalFitnessCertificateToolStripMenuItem1.Size = New System.Drawing.Size(325, 22)
        Me.MedicalFitnessCertificateToolStripMenuItem1.Text = "Medical Fitness Certificate"
        '
        'MedicalFitnessCertificateForm1ToolStripMenuItem
        '
        Me.MedicalFitnessCertificateForm1ToolStripMenuItem.Name = "MedicalFitnessCertificateForm1ToolStripMenuItem"
        Me.MedicalFitnessCertificateForm1ToolStripMenuItem.Size = New System.Drawing.Size(325, 22)
        Me.MedicalFitnessCertificateForm1ToolStripMenuItem.Text = "Medical Fitness Certificate (Form - 1 A)"
        '
        'MedicalFitnessCertificateForm1AARMSToolStripMenuItem
        '
        Me.MedicalFitnessCertificateForm1AARMSToolStripMenuItem.Name = "MedicalFitnessCertificateForm1AARMSToolStripMenuItem"
        Me.MedicalFitnessCertificateForm1AARMSToolStripMenuItem.Size = New System.Drawing.Size(325, 22)
        Me.MedicalFitnessCertificateForm1AARMSToolStripMenuItem.Text = "Medical Fitness Certificate ARMS"
        '
        'DeathCertificateToolStripMenuItem
        '
        Me.DeathCertificateToolStripMenuItem.Name = "DeathCertificateToolStripMenuItem"
        Me.DeathCertificateToolStripMenuItem.Size = New System.Drawing.Size(325, 22)
        Me.DeathCertificateToolStripMenuItem.Text = "Death Certificate"
        '
        'VaccineCertificateToolStripMenuItem
        '
        Me.VaccineCertificateToolStripMenuItem.Name = "VaccineCertificateToolStripMenuItem"
        Me.VaccineCertificateToolStripMenuItem.Size = New System.Drawing.Size(325, 22)
        Me.VaccineCertificateToolStripMenuItem.Text = "Vaccine Certificate"
        '
        'ReportingToolStripMenuItem1
        '
        Me.ReportingToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestBookingToolStripMenuItem3, Me.CommissionReportToolStripMenuItem1, Me.LeaveReportToolStripMenuItem, Me.DayBookToolStripMenuItem, Me.DischargeReportToolStripMenuItem, Me.MoneyReceiptReportToolStripMenuItem, Me.RegistrationToolStripMenuItem3, Me.DailyCollectionAndExpenseToolStripMenuItem, Me.OpdReportToolStripMenuItem, Me.IPDSERVICEADMITREPORTToolStripMenuItem, Me.AppotimentReportToolStripMenuItem, Me.PatientStatusToolStripMenuItem, Me.PatientDuesShortToolStripMenuItem, Me.PatientDuesDetailsToolStripMenuItem, Me.UserReportToolStripMenuItem, Me.GoodsAndServiceTaxToolStripMenuItem, Me.DrConsltantReportToolStripMenuItem, Me.CertificateReportToolStripMenuItem, Me.DischargeSummaryReportToolStripMenuItem1, Me.InsuranceInToolStripMenuItem, Me.ToolStripMenuItem5, Me.FiToolStripMenuItem})
        Me.ReportingToolStripMenuItem1.Name = "ReportingToolStripMenuItem1"
        Me.ReportingToolStripMenuItem1.Size = New System.Drawing.Size(91, 20)
        Me.ReportingToolStripMenuItem1.Text = "Report . . . ."
        '
        'TestBookingToolStripMenuItem3
        '
        Me.TestBookingToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReceiveSampleToolStripMenuItem, Me.ReceiveSampleTestWiseToolStripMenuItem, Me.TestReportToolStripMenuItem, Me.TestReportNameWiseToolStripMenuItem, Me.PatientTestDrNameToolStripMenuItem, Me.SampleReportGroupWiseToolStripMenuItem1})
        Me.TestBookingToolStripMenuItem3.Name = "TestBookingToolStripMenuItem3"
        Me.TestBookingToolStripMenuItem3.Size = New System.Drawing.Size(308, 22)
        Me.TestBookingToolStripMenuItem3.Text = "Test Report"
        '
        'ReceiveSampleToolStripMenuItem
        '
        Me.ReceiveSampleToolStripMenuItem.Name = "ReceiveSampleToolStripMenuItem"
        Me.ReceiveSampleToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.ReceiveSampleToolStripMenuItem.Text = "Receive Sample Bill Wise/Multi"
        '
        'ReceiveSampleTestWiseToolStripMenuItem
        '
        Me.ReceiveSampleTestWiseToolStripMenuItem.Name = "ReceiveSampleTestWiseToolStripMenuItem"
        Me.ReceiveSampleTestWiseToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.ReceiveSampleTestWiseToolStripMenuItem.Text = "Receive Sample Test Wise"
        '
        'TestReportToolStripMenuItem
        '
        Me.TestReportToolStripMenuItem.Name = "TestReportToolStripMenuItem"
        Me.TestReportToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.TestReportToolStripMenuItem.Text = "Test Report Entry Wise"
        '
        'TestReportNameWiseToolStripMenuItem
        '
        Me.TestReportNameWiseToolStripMenuItem.Name = "TestReportNameWiseToolStripMenuItem"
        Me.TestReportNameWiseToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.TestReportNameWiseToolStripMenuItem.Text = "Test Report Name Wise"
        '
        'PatientTestDrNameToolStripMenuItem
        '
        Me.PatientTestDrNameToolStripMenuItem.Name = "PatientTestDrNameToolStripMenuItem"
        Me.PatientTestDrNameToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.PatientTestDrNameToolStripMenuItem.Text = "Patient+Test+Dr Name"
        '
        'SampleReportGroupWiseToolStripMenuItem1
        '
        Me.SampleReportGroupWiseToolStripMenuItem1.Name = "SampleReportGroupWiseToolStripMenuItem1"
        Me.SampleReportGroupWiseToolStripMenuItem1.Size = New System.Drawing.Size(272, 22)
        Me.SampleReportGroupWiseToolStripMenuItem1.Text = "Sample Report Group Wise"
        '
        'CommissionReportToolStripMenuItem1
        '
        Me.CommissionReportToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CommissionEntryDoctorAndTestWiseToolStripMenuItem, Me.SingleDoctorWilseAsPrDoctorNameToolStripMenuItem, Me.PersonWiseTestWiseToolStripMenuItem, Me.LabTestSaleReportToolStripMenuItem})
        Me.CommissionReportToolStripMenuItem1.Name = "CommissionReportToolStripMenuItem1"
        Me.CommissionReportToolStripMenuItem1.Size = New System.Drawing.Size(308, 22)
        Me.CommissionReportToolStripMenuItem1.Text = "Commission Report (Test Wise Only)"
        '
        'CommissionEntryDoctorAndTestWiseToolStripMenuItem
        '
        Me.CommissionEntryDoctorAndTestWiseToolStripMenuItem.Name = "CommissionEntryDoctorAndTestWiseToolStripMenuItem"
        Me.CommissionEntryDoctorAndTestWiseToolStripMenuItem.Size = New System.Drawing.Size(336, 22)
        Me.CommissionEntryDoctorAndTestWiseToolStripMenuItem.Text = "(Doctor And Test Wise)"
        '
        'SingleDoctorWilseAsPrDoctorNameToolStripMenuItem
        '
        Me.SingleDoctorWilseAsPrDoctorNameToolStripMenuItem.Name = "SingleDoctorWilseAsPrDoctorNameToolStripMenuItem"
        Me.SingleDoctorWilseAsPrDoctorNameToolStripMenuItem.Size = New System.Drawing.Size(336, 22)
        Me.SingleDoctorWilseAsPrDoctorNameToolStripMenuItem.Text = "Single Doctor Wilse (As pr Doctor Name)"
        '
        'PersonWiseTestWiseToolStripMenuItem
        '
        Me.PersonWiseTestWiseToolStripMenuItem.Name = "PersonWiseTestWiseToolStripMenuItem"
        Me.PersonWiseTestWiseToolStripMenuItem.Size = New System.Drawing.Size(336, 22)
        Me.PersonWiseTestWiseToolStripMenuItem.Text = "Person Wise + Test Wise"
        '
        'LabTestSaleReportToolStripMenuItem
        '
        Me.LabTestSaleReportToolStripMenuItem.Name = "LabTestSaleReportToolStripMenuItem"
        Me.LabTestSaleReportToolStripMenuItem.Size = New System.Drawing.Size(336, 22)
        Me.LabTestSaleReportToolStripMenuItem.Text = "Lab Test sale report"
        '
        'LeaveReportToolStripMenuItem
        '
        Me.LeaveReportToolStripMenuItem.Name = "LeaveReportToolStripMenuItem"
        Me.LeaveReportToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.LeaveReportToolStripMenuItem.Text = "Leave Report"
        '
        'DayBookToolStripMenuItem
        '
        Me.DayBookToolStripMenuItem.Name = "DayBookToolStripMenuItem"
        Me.DayBookToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.DayBookToolStripMenuItem.Text = "Day Book"
        '
        'DischargeReportToolStripMenuItem
        '
        Me.DischargeReportToolStripMenuItem.Name = "DischargeReportToolStripMenuItem"
        Me.DischargeReportToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.DischargeReportToolStripMenuItem.Text = "Discharge Report"
        '
        'MoneyReceiptReportToolStripMenuItem
        '
        Me.MoneyReceiptReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NormalToolStripMenuItem, Me.ErpToolStripMenuItem, Me.ReceiptVoucherWithCashBankToolStripMenuItem})
        Me.MoneyReceiptReportToolStripMenuItem.Name = "MoneyReceiptReportToolStripMenuItem"
        Me.MoneyReceiptReportToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.MoneyReceiptReportToolStripMenuItem.Text = "Money Receipt/Voucher Report"
        '
        'NormalToolStripMenuItem
        '
        Me.NormalToolStripMenuItem.Name = "NormalToolStripMenuItem"
        Me.NormalToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.NormalToolStripMenuItem.Text = "Receipt Normal"
        '
        'ErpToolStripMenuItem
        '
        Me.ErpToolStripMenuItem.Name = "ErpToolStripMenuItem"
        Me.ErpToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.ErpToolStripMenuItem.Text = "Receipt & Voucher Erp"
        '
        'ReceiptVoucherWithCashBankToolStripMenuItem
        '
        Me.ReceiptVoucherWithCashBankToolStripMenuItem.Name = "ReceiptVoucherWithCashBankToolStripMenuItem"
        Me.ReceiptVoucherWithCashBankToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.ReceiptVoucherWithCashBankToolStripMenuItem.Text = "Receipt & Voucher With Cash / Bank"
        '
        'RegistrationToolStripMenuItem3
        '
        Me.RegistrationToolStripMenuItem3.Name = "RegistrationToolStripMenuItem3"
        Me.RegistrationToolStripMenuItem3.Size = New System.Drawing.Size(308, 22)
        Me.RegistrationToolStripMenuItem3.Text = "Patient Registration Report"
        '
        'DailyCollectionAndExpenseToolStripMenuItem
        '
        Me.DailyCollectionAndExpenseToolStripMenuItem.Name = "DailyCollectionAndExpenseToolStripMenuItem"
        Me.DailyCollectionAndExpenseToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.DailyCollectionAndExpenseToolStripMenuItem.Text = "Daily Collection And Expense"
        '
        'OpdReportToolStripMenuItem
        '
        Me.OpdReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DrPrecripctionToolStripMenuItem, Me.BillEntryToolStripMenuItem})
        Me.OpdReportToolStripMenuItem.Name = "OpdReportToolStripMenuItem"
        Me.OpdReportToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.OpdReportToolStripMenuItem.Text = "Opd Report"
        '
        'DrPrecripctionToolStripMenuItem
        '
        Me.DrPrecripctionToolStripMenuItem.Name = "DrPrecripctionToolStripMenuItem"
        Me.DrPrecripctionToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.DrPrecripctionToolStripMenuItem.Text = "Dr Precripction"
        '
        'BillEntryToolStripMenuItem
        '
        Me.BillEntryToolStripMenuItem.Name = "BillEntryToolStripMenuItem"
        Me.BillEntryToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.BillEntryToolStripMenuItem.Text = "Bill Entry"
        '
        'IPDSERVICEADMITREPORTToolStripMenuItem
        '
        Me.IPDSERVICEADMITREPORTToolStripMenuItem.Name = "IPDSERVICEADMITREPORTToolStripMenuItem"
        Me.IPDSERVICEADMITREPORTToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.IPDSERVICEADMITREPORTToolStripMenuItem.Text = "IPD SERVICE /ADMIT REPORT"
        '
        'AppotimentReportToolStripMenuItem
        '
        Me.AppotimentReportToolStripMenuItem.Name = "AppotimentReportToolStripMenuItem"
        Me.AppotimentReportToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.AppotimentReportToolStripMenuItem.Text = "Appointment Report"
        '
        'PatientStatusToolStripMenuItem
        '
        Me.PatientStatusToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegNoWiseToolStripMenuItem, Me.DoctorWiseToolStripMenuItem})
        Me.PatientStatusToolStripMenuItem.Name = "PatientStatusToolStripMenuItem"
        Me.PatientStatusToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.PatientStatusToolStripMenuItem.Text = "Patient Status"
        '
        'RegNoWiseToolStripMenuItem
        '
        Me.RegNoWiseToolStripMenuItem.Name = "RegNoWiseToolStripMenuItem"
        Me.RegNoWiseToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.RegNoWiseToolStripMenuItem.Text = "Reg no Wise"
        '
        'DoctorWiseToolStripMenuItem
        '
        Me.DoctorWiseToolStripMenuItem.Name = "DoctorWiseToolStripMenuItem"
        Me.DoctorWiseToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.DoctorWiseToolStripMenuItem.Text = "Doctor Wise"
        '
        'PatientDuesShortToolStripMenuItem
        '
        Me.PatientDuesShortToolStripMenuItem.Name = "PatientDuesShortToolStripMenuItem"
        Me.PatientDuesShortToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.PatientDuesShortToolStripMenuItem.Text = "Patient Dues Short"
        '
        'PatientDuesDetailsToolStripMenuItem
        '
        Me.PatientDuesDetailsToolStripMenuItem.Name = "PatientDuesDetailsToolStripMenuItem"
        Me.PatientDuesDetailsToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.PatientDuesDetailsToolStripMenuItem.Text = "patient Dues Details"
        '
        'UserReportToolStripMenuItem
        '
        Me.UserReportToolStripMenuItem.Name = "UserReportToolStripMenuItem"
        Me.UserReportToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.UserReportToolStripMenuItem.Text = "User Report"
        '
        'GoodsAndServiceTaxToolStripMenuItem
        '
        Me.GoodsAndServiceTaxToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Gstr1ToolStripMenuItem})
        Me.GoodsAndServiceTaxToolStripMenuItem.Name = "GoodsAndServiceTaxToolStripMenuItem"
        Me.GoodsAndServiceTaxToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.GoodsAndServiceTaxToolStripMenuItem.Text = "Goods And Service Tax"
        '
        'Gstr1ToolStripMenuItem
        '
        Me.Gstr1ToolStripMenuItem.Name = "Gstr1ToolStripMenuItem"
        Me.Gstr1ToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.Gstr1ToolStripMenuItem.Text = "Gstr 1"
        '
        'DrConsltantReportToolStripMenuItem
        '
        Me.DrConsltantReportToolStripMenuItem.Name = "DrConsltantReportToolStripMenuItem"
        Me.DrConsltantReportToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.DrConsltantReportToolStripMenuItem.Text = "Dr Consltant Report"
        '
        'CertificateReportToolStripMenuItem
        '
        Me.CertificateReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BirthCertificateToolStripMenuItem1, Me.DaithCertificateToolStripMenuItem, Me.DamaLamaCertificateToolStripMenuItem, Me.MedicalCertificateToolStripMenuItem1, Me.RiskBondToolStripMenuItem1, Me.VaccineCertificateToolStripMenuItem1})
        Me.CertificateReportToolStripMenuItem.Name = "CertificateReportToolStripMenuItem"
        Me.CertificateReportToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.CertificateReportToolStripMenuItem.Text = "Certificate Report"
        '
        'BirthCertificateToolStripMenuItem1
        '
        Me.BirthCertificateToolStripMenuItem1.Name = "BirthCertificateToolStripMenuItem1"
        Me.BirthCertificateToolStripMenuItem1.Size = New System.Drawing.Size(224, 22)
        Me.BirthCertificateToolStripMenuItem1.Text = "Birth Certificate"
        '
        'DaithCertificateToolStripMenuItem
        '
        Me.DaithCertificateToolStripMenuItem.Name = "DaithCertificateToolStripMenuItem"
        Me.DaithCertificateToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.DaithCertificateToolStripMenuItem.Text = "Daith Certificate"
        '
        'DamaLamaCertificateToolStripMenuItem
        '
        Me.DamaLamaCertificateToolStripMenuItem.Name = "DamaLamaCertificateToolStripMenuItem"
        Me.DamaLamaCertificateToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.DamaLamaCertificateToolStripMenuItem.Text = "Dama Lama Certificate"
        '
        'MedicalCertificateToolStripMenuItem1
        '
        Me.MedicalCertificateToolStripMenuItem1.Name = "MedicalCertificateToolStripMenuItem1"
        Me.MedicalCertificateToolStripMenuItem1.Size = New System.Drawing.Size(224, 22)
        Me.MedicalCertificateToolStripMenuItem1.Text = "Medical Certificate"
        '
        'RiskBondToolStripMenuItem1
        '
        Me.RiskBondToolStripMenuItem1.Name = "RiskBondToolStripMenuItem1"
        Me.RiskBondToolStripMenuItem1.Size = New System.Drawing.Size(224, 22)
        Me.RiskBondToolStripMenuItem1.Text = "Risk Bond"
        '
        'VaccineCertificateToolStripMenuItem1
        '
        Me.VaccineCertificateToolStripMenuItem1.Name = "VaccineCertificateToolStripMenuItem1"
        Me.VaccineCertificateToolStripMenuItem1.Size = New System.Drawing.Size(224, 22)
        Me.VaccineCertificateToolStripMenuItem1.Text = "Vaccine Certificate"
        '
        'DischargeSummaryReportToolStripMenuItem1
        '
        Me.DischargeSummaryReportToolStripMenuItem1.Name = "DischargeSummaryReportToolStripMenuItem1"
        Me.DischargeSummaryReportToolStripMenuItem1.Size = New System.Drawing.Size(308, 22)
        Me.DischargeSummaryReportToolStripMenuItem1.Text = "Discharge Summary Report"
        '
        'InsuranceInToolStripMenuItem
        '
        Me.InsuranceInToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.InsuranceInToolStripMenuItem.Name = "InsuranceInToolStripMenuItem"
        Me.InsuranceInToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.InsuranceInToolStripMenuItem.Text = "Insurance / Insurance Report(TPA)"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(308, 22)
        '
        'FiToolStripMenuItem
        '
        Me.FiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProfitAndLossToolStripMenuItem})
        Me.FiToolStripMenuItem.Name = "FiToolStripMenuItem"
        Me.FiToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.FiToolStripMenuItem.Text = "Final Account"
        '
        'ProfitAndLossToolStripMenuItem
        '
        Me.ProfitAndLossToolStripMenuItem.Name = "ProfitAndLossToolStripMenuItem"
        Me.ProfitAndLossToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ProfitAndLossToolStripMenuItem.Text = "Profit And Loss"
        '
        'HrManegmentToolStripMenuItem
        '
        Me.HrManegmentToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AttandanceSheetToolStripMenuItem, Me.CheckInToolStripMenuItem, Me.CheckOutToolStripMenuItem1, Me.CheckInOutReportToolStripMenuItem, Me.CompanyMasterToolStripMenuItem, Me.LoanMasterToolStripMenuItem, Me.EmployNameEntryToolStripMenuItem, Me.EmployeeNameListToolStripMenuItem, Me.LeaveMasterToolStripMenuItem, Me.HolidayMasterToolStripMenuItem, Me.SalaryPayToolStripMenuItem, Me.UsernameToolStripMenuItem, Me.EmployLedzerToolStripMenuItem, Me.DashboardToolStripMenuItem})
        Me.HrManegmentToolStripMenuItem.Name = "HrManegmentToolStripMenuItem"
        Me.HrManegmentToolStripMenuItem.Size = New System.Drawing.Size(122, 20)
        Me.HrManegmentToolStripMenuItem.Text = "Hr Management"
        '
        'AttandanceSheetToolStripMenuItem
        '
        Me.AttandanceSheetToolStripMenuItem.Name = "AttandanceSheetToolStripMenuItem"
        Me.AttandanceSheetToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.AttandanceSheetToolStripMenuItem.Text = "Attandance Sheet"
        '
        'CheckInToolStripMenuItem
        '
        Me.CheckInToolStripMenuItem.Name = "CheckInToolStripMenuItem"
        Me.CheckInToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.CheckInToolStripMenuItem.Text = "Check in"
        '
        'CheckOutToolStripMenuItem1
        '
        Me.CheckOutToolStripMenuItem1.Name = "CheckOutToolStripMenuItem1"
        Me.CheckOutToolStripMenuItem1.Size = New System.Drawing.Size(289, 22)
        Me.CheckOutToolStripMenuItem1.Text = "check out"
        '
        'CheckInOutReportToolStripMenuItem
        '
        Me.CheckInOutReportToolStripMenuItem.Name = "CheckInOutReportToolStripMenuItem"
        Me.CheckInOutReportToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.CheckInOutReportToolStripMenuItem.Text = "Check In out With Balance Report"
        '
        'CompanyMasterToolStripMenuItem
        '
        Me.CompanyMasterToolStripMenuItem.Name = "CompanyMasterToolStripMenuItem"
        Me.CompanyMasterToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.CompanyMasterToolStripMenuItem.Text = "Company Master"
        '
        'LoanMasterToolStripMenuItem
        '
        Me.LoanMasterToolStripMenuItem.Name = "LoanMasterToolStripMenuItem"
        Me.LoanMasterToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.LoanMasterToolStripMenuItem.Text = "Loan Master"
        '
        'EmployNameEntryToolStripMenuItem
        '
        Me.EmployNameEntryToolStripMenuItem.Name = "EmployNameEntryToolStripMenuItem"
        Me.EmployNameEntryToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.EmployNameEntryToolStripMenuItem.Text = "Employee Name Entry"
        '
        'EmployeeNameListToolStripMenuItem
        '
        Me.EmployeeNameListToolStripMenuItem.Name = "EmployeeNameListToolStripMenuItem"
        Me.EmployeeNameListToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.EmployeeNameListToolStripMenuItem.Text = "Employee List"
        '
        'LeaveMasterToolStripMenuItem
        '
        Me.LeaveMasterToolStripMenuItem.Name = "LeaveMasterToolStripMenuItem"
        Me.LeaveMasterToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.LeaveMasterToolStripMenuItem.Text = "Leave Master"
        '
        'HolidayMasterToolStripMenuItem
        '
        Me.HolidayMasterToolStripMenuItem.Name = "HolidayMasterToolStripMenuItem"
        Me.HolidayMasterToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.HolidayMasterToolStripMenuItem.Text = "Holiday Master"
        '
        'SalaryPayToolStripMenuItem
        '
        Me.SalaryPayToolStripMenuItem.Name = "SalaryPayToolStripMenuItem"
        Me.SalaryPayToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.SalaryPayToolStripMenuItem.Text = "Salary Pay"
        '
        'UsernameToolStripMenuItem
        '
        Me.UsernameToolStripMenuItem.Name = "UsernameToolStripMenuItem"
        Me.UsernameToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.UsernameToolStripMenuItem.Text = "Username"
        '
        'EmployLedzerToolStripMenuItem
        '
        Me.EmployLedzerToolStripMenuItem.Name = "EmployLedzerToolStripMenuItem"
        Me.EmployLedzerToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.EmployLedzerToolStripMenuItem.Text = "Employee Ledger"
        '
        'DashboardToolStripMenuItem
        '
        Me.DashboardToolStripMenuItem.Name = "DashboardToolStripMenuItem"
        Me.DashboardToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.DashboardToolStripMenuItem.Text = "Dashboard"
        '
        'SettingToolStripMenuItem1
        '
        Me.SettingToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CompanyInformationToolStripMenuItem, Me.SettingToolStripMenuItem2, Me.BarcodeToolStripMenuItem, Me.ErrorSetupToolStripMenuItem, Me.MaintainDatatbaseToolStripMenuItem, Me.SmsToolStripMenuItem, Me.ImportToolStripMenuItem, Me.EmailToolStripMenuItem})
        Me.SettingToolStripMenuItem1.Name = "SettingToolStripMenuItem1"
        Me.SettingToolStripMenuItem1.Size = New System.Drawing.Size(66, 20)
        Me.SettingToolStripMenuItem1.Text = "Setting"
        '
        'CompanyInformationToolStripMenuItem
        '
        Me.CompanyInformationToolStripMenuItem.Name = "CompanyInformationToolStripMenuItem"
        Me.CompanyInformationToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.CompanyInformationToolStripMenuItem.Text = "Company Information"
        '
        'SettingToolStripMenuItem2
        '
        Me.SettingToolStripMenuItem2.Name = "SettingToolStripMenuItem2"
        Me.SettingToolStripMenuItem2.Size = New System.Drawing.Size(213, 22)
        Me.SettingToolStripMenuItem2.Text = "Setting"
        '
        'BarcodeToolStripMenuItem
        '
        Me.BarcodeToolStripMenuItem.Name = "BarcodeToolStripMenuItem"
        Me.BarcodeToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.BarcodeToolStripMenuItem.Text = "Barcode"
        '
        'ErrorSetupToolStripMenuItem
        '
        Me.ErrorSetupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DefultAdminToolStripMenuItem, Me.RegistrationDbullToolStripMenuItem, Me.DublicateReceiptToolStripMenuItem, Me.SampleEssorSetupToolStripMenuItem, Me.DublicateRegNoToolStripMenuItem, Me.SampleReportPaidAmtToolStripMenuItem, Me.DischargeBillToolStripMenuItem, Me.MultiDeleteingToolStripMenuItem, Me.ZeroRegNoErrorToolStripMenuItem, Me.DischargeSummaryDublicateToolStripMenuItem, Me.DublicateTestNameToolStripMenuItem, Me.ErrorAlertToolStripMenuItem, Me.MoneyReceiptToolStripMenuItem1, Me.RegBillNoZeroListToolStripMenuItem})
        Me.ErrorSetupToolStripMenuItem.Name = "ErrorSetupToolStripMenuItem"
        Me.ErrorSetupToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.ErrorSetupToolStripMenuItem.Text = "Error Setup"
        '
        'DefultAdminToolStripMenuItem
        '
        Me.DefultAdminToolStripMenuItem.Name = "DefultAdminToolStripMenuItem"
        Me.DefultAdminToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.DefultAdminToolStripMenuItem.Text = "Defult Admin"
        '
        'RegistrationDbullToolStripMenuItem
        '
        Me.RegistrationDbullToolStripMenuItem.Name = "RegistrationDbullToolStripMenuItem"
        Me.RegistrationDbullToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.RegistrationDbullToolStripMenuItem.Text = "Registration Dbull"
        '
        'DublicateReceiptToolStripMenuItem
        '
        Me.DublicateReceiptToolStripMenuItem.Name = "DublicateReceiptToolStripMenuItem"
        Me.DublicateReceiptToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.DublicateReceiptToolStripMenuItem.Text = "Dublicate Receipt"
        '
        'SampleEssorSetupToolStripMenuItem
        '
        Me.SampleEssorSetupToolStripMenuItem.Name = "SampleEssorSetupToolStripMenuItem"
        Me.SampleEssorSetupToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.SampleEssorSetupToolStripMenuItem.Text = "Sample Essor Setup"
        '
        'DublicateRegNoToolStripMenuItem
        '
        Me.DublicateRegNoToolStripMenuItem.Name = "DublicateRegNoToolStripMenuItem"
        Me.DublicateRegNoToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.DublicateRegNoToolStripMenuItem.Text = "Dublicate Reg No"
        '
        'SampleReportPaidAmtToolStripMenuItem
        '
        Me.SampleReportPaidAmtToolStripMenuItem.Name = "SampleReportPaidAmtToolStripMenuItem"
        Me.SampleReportPaidAmtToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.SampleReportPaidAmtToolStripMenuItem.Text = "Sample Report Paid Amt"
        '
        'DischargeBillToolStripMenuItem
        '
        Me.DischargeBillToolStripMenuItem.Name = "DischargeBillToolStripMenuItem"
        Me.DischargeBillToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.DischargeBillToolStripMenuItem.Text = "Discharge Bill"
        '
        'MultiDeleteingToolStripMenuItem
        '
        Me.MultiDeleteingToolStripMenuItem.Name = "MultiDeleteingToolStripMenuItem"
        Me.MultiDeleteingToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.MultiDeleteingToolStripMenuItem.Text = "Multi Deleteing"
        '
        'ZeroRegNoErrorToolStripMenuItem
        '
        Me.ZeroRegNoErrorToolStripMenuItem.Name = "ZeroRegNoErrorToolStripMenuItem"
        Me.ZeroRegNoErrorToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.ZeroRegNoErrorToolStripMenuItem.Text = "zero Reg No Error"
        '
        'DischargeSummaryDublicateToolStripMenuItem
        '
        Me.DischargeSummaryDublicateToolStripMenuItem.Name = "DischargeSummaryDublicateToolStripMenuItem"
        Me.DischargeSummaryDublicateToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.DischargeSummaryDublicateToolStripMenuItem.Text = "Discharge Summary Dublicate"
        '
        'DublicateTestNameToolStripMenuItem
        '
        Me.DublicateTestNameToolStripMenuItem.Name = "DublicateTestNameToolStripMenuItem"
        Me.DublicateTestNameToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.DublicateTestNameToolStripMenuItem.Text = "Dublicate Test Name"
        '
        'ErrorAlertToolStripMenuItem
        '
        Me.ErrorAlertToolStripMenuItem.Name = "ErrorAlertToolStripMenuItem"
        Me.ErrorAlertToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.ErrorAlertToolStripMenuItem.Text = "Error Alert"
        '
        'MoneyReceiptToolStripMenuItem1
        '
        Me.MoneyReceiptToolStripMenuItem1.Name = "MoneyReceiptToolStripMenuItem1"
        Me.MoneyReceiptToolStripMenuItem1.Size = New System.Drawing.Size(272, 22)
        Me.MoneyReceiptToolStripMenuItem1.Text = "Money receipt"
        '
        'RegBillNoZeroListToolStripMenuItem
        '
        Me.RegBillNoZeroListToolStripMenuItem.Name = "RegBillNoZeroListToolStripMenuItem"
        Me.RegBillNoZeroListToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.RegBillNoZeroListToolStripMenuItem.Text = "Reg Bill No Zero List"
        '
        'MaintainDatatbaseToolStripMenuItem
        '
        Me.MaintainDatatbaseToolStripMenuItem.Name = "MaintainDatatbaseToolStripMenuItem"
        Me.MaintainDatatbaseToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.MaintainDatatbaseToolStripMenuItem.Text = "Maintain Database"
        '
        'SmsToolStripMenuItem
        '
        Me.SmsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetUserPasswordSenderidToolStripMenuItem, Me.ApiToolStripMenuItem, Me.SetSmsToolStripMenuItem, Me.BlockSmsToolStripMenuItem, Me.ApiHelpToolStripMenuItem, Me.SendDuesSmsToCustomerToolStripMenuItem, Me.WhatssAppToolStripMenuItem, Me.NewItemToolStripMenuItem})
        Me.SmsToolStripMenuItem.Name = "SmsToolStripMenuItem"
        Me.SmsToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.SmsToolStripMenuItem.Text = "Sms"
        '
        'SetUserPasswordSenderidToolStripMenuItem
        '
        Me.SetUserPasswordSenderidToolStripMenuItem.Name = "SetUserPasswordSenderidToolStripMenuItem"
        Me.SetUserPasswordSenderidToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
        Me.SetUserPasswordSenderidToolStripMenuItem.Text = "Set User Password  Senderid , Check Sms Balance "
        '
        'ApiToolStripMenuItem
        '
        Me.ApiToolStripMenuItem.Name = "ApiToolStripMenuItem"
        Me.ApiToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
        Me.ApiToolStripMenuItem.Text = "Api"
        '
        'SetSmsToolStripMenuItem
        '
        Me.SetSmsToolStripMenuItem.Name = "SetSmsToolStripMenuItem"
        Me.SetSmsToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
        Me.SetSmsToolStripMenuItem.Text = "Set Sms"
        '
        'BlockSmsToolStripMenuItem
        '
        Me.BlockSmsToolStripMenuItem.Name = "BlockSmsToolStripMenuItem"
        Me.BlockSmsToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
        Me.BlockSmsToolStripMenuItem.Text = "Block Sms"
        '
        'ApiHelpToolStripMenuItem
        '
        Me.ApiHelpToolStripMenuItem.Name = "ApiHelpToolStripMenuItem"
        Me.ApiHelpToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
        Me.ApiHelpToolStripMenuItem.Text = "Api Help"
        '
        'SendDuesSmsToCustomerToolStripMenuItem
        '
        Me.SendDuesSmsToCustomerToolStripMenuItem.Name = "SendDuesSmsToCustomerToolStripMenuItem"
        Me.SendDuesSmsToCustomerToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
        Me.SendDuesSmsToCustomerToolStripMenuItem.Text = "Send Dues Sms To Customer"
        '
        'WhatssAppToolStripMenuItem
        '
        Me.WhatssAppToolStripMenuItem.Name = "WhatssAppToolStripMenuItem"
        Me.WhatssAppToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
        Me.WhatssAppToolStripMenuItem.Text = "Whats's App"
        '
        'NewItemToolStripMenuItem
        '
        Me.NewItemToolStripMenuItem.Name = "NewItemToolStripMenuItem"
        Me.NewItemToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
        Me.NewItemToolStripMenuItem.Text = "New Item"
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PatientRegistationToolStripMenuItem})
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.ImportToolStripMenuItem.Text = "Import"
        '
        'PatientRegistationToolStripMenuItem
        '
        Me.PatientRegistationToolStripMenuItem.Name = "PatientRegistationToolStripMenuItem"
        Me.PatientRegistationToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.PatientRegistationToolStripMenuItem.Text = "Patient Registation"
        '
        'EmailToolStripMenuItem
        '
        Me.EmailToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetupToolStripMenuItem1})
        Me.EmailToolStripMenuItem.Name = "EmailToolStripMenuItem"
        Me.EmailToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.EmailToolStripMenuItem.Text = "Email"
        '
        'SetupToolStripMenuItem1
        '
        Me.SetupToolStripMenuItem1.Name = "SetupToolStripMenuItem1"
        Me.SetupToolStripMenuItem1.Size = New System.Drawing.Size(112, 22)
        Me.SetupToolStripMenuItem1.Text = "Setup"
        '
        'CloseSoftwareToolStripMenuItem
        '
        Me.CloseSoftwareToolStripMenuItem.Name = "CloseSoftwareToolStripMenuItem"
        Me.CloseSoftwareToolStripMenuItem.Size = New System.Drawing.Size(118, 20)
        Me.CloseSoftwareToolStripMenuItem.Text = "Close Software"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(110, 20)
        Me.ToolStripMenuItem2.Text = "Help For Work"
        '
        'MasterEntryToolStripMenuItem
        '
        Me.MasterEntryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DoctorNameToolStripMenuItem, Me.DoctorTypeToolStripMenuItem, Me.PersonNameToolStripMenuItem, Me.TransportingToolStripMenuItem, Me.RoomNameToolStripMenuItem, Me.RoomTypeToolStripMenuItem, Me.RegIdNameToolStripMenuItem, Me.BillingEntryToolStripMenuItem, Me.AttenToolStripMenuItem, Me.TestNameToolStripMenuItem, Me.DiagnosticNameToolStripMenuItem})
        Me.MasterEntryToolStripMenuItem.Font = New System.Drawing.Font("Arial Rounded MT Bold", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterEntryToolStripMenuItem.Name = "MasterEntryToolStripMenuItem"
        Me.MasterEntryToolStripMenuItem.Size = New System.Drawing.Size(141, 21)
        Me.MasterEntryToolStripMenuItem.Text = "|  Master Entry   |"
        '
        'DoctorNameToolStripMenuItem
        '
        Me.DoctorNameToolStripMenuItem.Name = "DoctorNameToolStripMenuItem"
        Me.DoctorNameToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.DoctorNameToolStripMenuItem.Text = "Doctor Name"
        '
        'DoctorTypeToolStripMenuItem
        '
        Me.DoctorTypeToolStripMenuItem.Name = "DoctorTypeToolStripMenuItem"
        Me.DoctorTypeToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.DoctorTypeToolStripMenuItem.Text = "DoctorType"
        '
        'PersonNameToolStripMenuItem
        '
        Me.PersonNameToolStripMenuItem.Name = "PersonNameToolStripMenuItem"
        Me.PersonNameToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.PersonNameToolStripMenuItem.Text = "Person Name"
        '
        'TransportingToolStripMenuItem
        '
        Me.TransportingToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TransportingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DriverNameToolStripMenuItem, Me.VanNameToolStripMenuItem})
        Me.TransportingToolStripMenuItem.Name = "TransportingToolStripMenuItem"
        Me.TransportingToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.TransportingToolStripMenuItem.Text = "Transporting"
        '
        'DriverNameToolStripMenuItem
        '
        Me.DriverNameToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DriverNameToolStripMenuItem.Name = "DriverNameToolStripMenuItem"
        Me.DriverNameToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.DriverNameToolStripMenuItem.Text = "Driver Name"
        '
        'VanNameToolStripMenuItem
        '
        Me.VanNameToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VanNameToolStripMenuItem.Name = "VanNameToolStripMenuItem"
        Me.VanNameToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.VanNameToolStripMenuItem.Text = "Van Name"
        '
        'RoomNameToolStripMenuItem
        '
        Me.RoomNameToolStripMenuItem.Name = "RoomNameToolStripMenuItem"
        Me.RoomNameToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.RoomNameToolStripMenuItem.Text = "Room Name"
        '
        'RoomTypeToolStripMenuItem
        '
        Me.RoomTypeToolStripMenuItem.Name = "RoomTypeToolStripMenuItem"
        Me.RoomTypeToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.RoomTypeToolStripMenuItem.Text = "Room Type"
        '
        'RegIdNameToolStripMenuItem
        '
        Me.RegIdNameToolStripMenuItem.Name = "RegIdNameToolStripMenuItem"
        Me.RegIdNameToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.RegIdNameToolStripMenuItem.Text = "Reg Id Name"
        '
        'BillingEntryToolStripMenuItem
        '
        Me.BillingEntryToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BillingEntryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GroupToolStripMenuItem, Me.UnitToolStripMenuItem, Me.TaxToolStripMenuItem, Me.ProductToolStripMenuItem, Me.AccountMasterToolStripMenuItem, Me.SaleToolStripMenuItem, Me.PurchasesToolStripMenuItem, Me.CreditNoteToolStripMenuItem, Me.DebitNoteToolStripMenuItem})
        Me.BillingEntryToolStripMenuItem.Name = "BillingEntryToolStripMenuItem"
        Me.BillingEntryToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.BillingEntryToolStripMenuItem.Text = "Billing Entry"
        '
        'GroupToolStripMenuItem
        '
        Me.GroupToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupToolStripMenuItem.Name = "GroupToolStripMenuItem"
        Me.GroupToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.GroupToolStripMenuItem.Text = "Group"
        '
        'UnitToolStripMenuItem
        '
        Me.UnitToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UnitToolStripMenuItem.Name = "UnitToolStripMenuItem"
        Me.UnitToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.UnitToolStripMenuItem.Text = "Unit"
        '
        'TaxToolStripMenuItem
        '
        Me.TaxToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TaxToolStripMenuItem.Name = "TaxToolStripMenuItem"
        Me.TaxToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.TaxToolStripMenuItem.Text = "Tax"
        '
        'ProductToolStripMenuItem
        '
        Me.ProductToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ProductToolStripMenuItem.Name = "ProductToolStripMenuItem"
        Me.ProductToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.ProductToolStripMenuItem.Text = "Product"
        '
        'AccountMasterToolStripMenuItem
        '
        Me.AccountMasterToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AccountMasterToolStripMenuItem.Name = "AccountMasterToolStripMenuItem"
        Me.AccountMasterToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.AccountMasterToolStripMenuItem.Text = "Account Master"
        '
        'SaleToolStripMenuItem
        '
        Me.SaleToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SaleToolStripMenuItem.Name = "SaleToolStripMenuItem"
        Me.SaleToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.SaleToolStripMenuItem.Text = "Sale"
        '
        'PurchasesToolStripMenuItem
        '
        Me.PurchasesToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PurchasesToolStripMenuItem.Name = "PurchasesToolStripMenuItem"
        Me.PurchasesToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.PurchasesToolStripMenuItem.Text = "Purchases"
        '
        'CreditNoteToolStripMenuItem
        '
        Me.CreditNoteToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CreditNoteToolStripMenuItem.Name = "CreditNoteToolStripMenuItem"
        Me.CreditNoteToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.CreditNoteToolStripMenuItem.Text = "Credit Note"
        '
        'DebitNoteToolStripMenuItem
        '
        Me.DebitNoteToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DebitNoteToolStripMenuItem.Name = "DebitNoteToolStripMenuItem"
        Me.DebitNoteToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.DebitNoteToolStripMenuItem.Text = "Debit Note"
        '
        'AttenToolStripMenuItem
        '
        Me.AttenToolStripMenuItem.BackColor = System.Drawing.Color.Cyan
        Me.AttenToolStripMenuItem.Name = "AttenToolStripMenuItem"
        Me.AttenToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.AttenToolStripMenuItem.Text = "Person Attendance"
        '
        'TestNameToolStripMenuItem
        '
        Me.TestNameToolStripMenuItem.Name = "TestNameToolStripMenuItem"
        Me.TestNameToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.TestNameToolStripMenuItem.Text = "Test Name"
        '
        'DiagnosticNameToolStripMenuItem
        '
        Me.DiagnosticNameToolStripMenuItem.Name = "DiagnosticNameToolStripMenuItem"
        Me.DiagnosticNameToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.DiagnosticNameToolStripMenuItem.Text = "Diagnostic Name"
        '
        'RegistrationToolStripMenuItem
        '
        Me.RegistrationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegistrationToolStripMenuItem1})
        Me.RegistrationToolStripMenuItem.Name = "RegistrationToolStripMenuItem"
        Me.RegistrationToolStripMenuItem.Size = New System.Drawing.Size(94, 21)
        Me.RegistrationToolStripMenuItem.Text = "Reception"
        '
        'RegistrationToolStripMenuItem1
        '
        Me.RegistrationToolStripMenuItem1.Name = "RegistrationToolStripMenuItem1"
        Me.RegistrationToolStripMenuItem1.Size = New System.Drawing.Size(137, 22)
        Me.RegistrationToolStripMenuItem1.Text = "Registration"
        '
        'AccountsToolStripMenuItem
        '
        Me.AccountsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoneyReceiptToolStripMenuItem})
        Me.AccountsToolStripMenuItem.Name = "AccountsToolStripMenuItem"
        Me.AccountsToolStripMenuItem.Size = New System.Drawing.Size(89, 21)
        Me.AccountsToolStripMenuItem.Text = "Accounts"
        '
        'MoneyReceiptToolStripMenuItem
        '
        Me.MoneyReceiptToolStripMenuItem.Name = "MoneyReceiptToolStripMenuItem"
        Me.MoneyReceiptToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.MoneyReceiptToolStripMenuItem.Text = "Money Receipt"
        '
        'OutdoorToolStripMenuItem
        '
        Me.OutdoorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestBookingToolStripMenuItem, Me.OpdToolStripMenuItem})
        Me.OutdoorToolStripMenuItem.Name = "OutdoorToolStripMenuItem"
        Me.OutdoorToolStripMenuItem.Size = New System.Drawing.Size(80, 21)
        Me.OutdoorToolStripMenuItem.Text = "Outdoor"
        '
        'TestBookingToolStripMenuItem
        '
        Me.TestBookingToolStripMenuItem.Name = "TestBookingToolStripMenuItem"
        Me.TestBookingToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.TestBookingToolStripMenuItem.Text = "Test Booking"
        '
        'OpdToolStripMenuItem
        '
        Me.OpdToolStripMenuItem.Name = "OpdToolStripMenuItem"
        Me.OpdToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.OpdToolStripMenuItem.Text = "Opd"
        '
        'IndoorEntryToolStripMenuItem
        '
        Me.IndoorEntryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RommBookingToolStripMenuItem})
        Me.IndoorEntryToolStripMenuItem.Name = "IndoorEntryToolStripMenuItem"
        Me.IndoorEntryToolStripMenuItem.Size = New System.Drawing.Size(111, 21)
        Me.IndoorEntryToolStripMenuItem.Text = "Indoor Entry"
        '
        'RommBookingToolStripMenuItem
        '
        Me.RommBookingToolStripMenuItem.Name = "RommBookingToolStripMenuItem"
        Me.RommBookingToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.RommBookingToolStripMenuItem.Text = "Room Booking"
        '
        'SettingToolStripMenuItem
        '
        Me.SettingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingOptionToolStripMenuItem})
        Me.SettingToolStripMenuItem.Name = "SettingToolStripMenuItem"
        Me.SettingToolStripMenuItem.Size = New System.Drawing.Size(71, 21)
        Me.SettingToolStripMenuItem.Text = "Setting"
        '
        'SettingOptionToolStripMenuItem
        '
        Me.SettingOptionToolStripMenuItem.Name = "SettingOptionToolStripMenuItem"
        Me.SettingOptionToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.SettingOptionToolStripMenuItem.Text = "Setting Option"
        '
        'PathologyToolStripMenuItem
        '
        Me.PathologyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestDoneReportToolStripMenuItem, Me.TestDoneReportShortToolStripMenuItem})
        Me.PathologyToolStripMenuItem.Name = "PathologyToolStripMenuItem"
        Me.PathologyToolStripMenuItem.Size = New System.Drawing.Size(92, 21)
        Me.PathologyToolStripMenuItem.Text = "Pathology"
        '
        'TestDoneReportToolStripMenuItem
        '
        Me.TestDoneReportToolStripMenuItem.Name = "TestDoneReportToolStripMenuItem"
        Me.TestDoneReportToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.TestDoneReportToolStripMenuItem.Text = "Test Done Report"
        '
        'TestDoneReportShortToolStripMenuItem
        '
        Me.TestDoneReportShortToolStripMenuItem.Name = "TestDoneReportShortToolStripMenuItem"
        Me.TestDoneReportShortToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.TestDoneReportShortToolStripMenuItem.Text = "Test Done Report Short"
        '
        'ReportingToolStripMenuItem
        '
        Me.ReportingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestListToolStripMenuItem, Me.DoctorListToolStripMenuItem, Me.RegistrationToolStripMenuItem2, Me.TestBookingToolStripMenuItem1, Me.TestReportDoneToolStripMenuItem, Me.PendingReportToolStripMenuItem, Me.TestReporDoneTNameWiseToolStripMenuItem, Me.CommissionReportToolStripMenuItem})
        Me.ReportingToolStripMenuItem.Name = "ReportingToolStripMenuItem"
        Me.ReportingToolStripMenuItem.Size = New System.Drawing.Size(92, 21)
        Me.ReportingToolStripMenuItem.Text = "Reporting"
        '
        'TestListToolStripMenuItem
        '
        Me.TestListToolStripMenuItem.Name = "TestListToolStripMenuItem"
        Me.TestListToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.TestListToolStripMenuItem.Text = "Test List"
        '
        'DoctorListToolStripMenuItem
        '
        Me.DoctorListToolStripMenuItem.Name = "DoctorListToolStripMenuItem"
        Me.DoctorListToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.DoctorListToolStripMenuItem.Text = "Doctor List"
        '
        'RegistrationToolStripMenuItem2
        '
        Me.RegistrationToolStripMenuItem2.Name = "RegistrationToolStripMenuItem2"
        Me.RegistrationToolStripMenuItem2.Size = New System.Drawing.Size(232, 22)
        Me.RegistrationToolStripMenuItem2.Text = "Registration"
        '
        'TestBookingToolStripMenuItem1
        '
        Me.TestBookingToolStripMenuItem1.Name = "TestBookingToolStripMenuItem1"
        Me.TestBookingToolStripMenuItem1.Size = New System.Drawing.Size(232, 22)
        Me.TestBookingToolStripMenuItem1.Text = "Test Booking"
        '
        'TestReportDoneToolStripMenuItem
        '
        Me.TestReportDoneToolStripMenuItem.Name = "TestReportDoneToolStripMenuItem"
        Me.TestReportDoneToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.TestReportDoneToolStripMenuItem.Text = "Test Report Done"
        '
        'PendingReportToolStripMenuItem
        '
        Me.PendingReportToolStripMenuItem.Name = "PendingReportToolStripMenuItem"
    End Sub

End Class
