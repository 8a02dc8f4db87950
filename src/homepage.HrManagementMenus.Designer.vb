Partial Class homepage
    Inherits System.Windows.Forms.Form

    Friend WithEvents CommissionReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestDoneReportShortToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MasterEntryToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransportingToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DriverNameToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VanNameToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RoomNameToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RoomTypeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestNameToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiagToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewRegistrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OutdoorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpdToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestbookingToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndoorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RoomBookingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PathlogyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportingToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegistrationToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestBookingToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommissionReportToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompanyInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Labelmob1 As System.Windows.Forms.Label
    Friend WithEvents Labeladd2 As System.Windows.Forms.Label
    Friend WithEvents Labeladd1 As System.Windows.Forms.Label
    Friend WithEvents Labelcompany As System.Windows.Forms.Label
    Friend WithEvents AppointmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HrManegmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckInToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckOutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckInOutReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DepartmentNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoanMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmployNameEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeaveMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HolidayMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeaveReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalaryPayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompanyMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
