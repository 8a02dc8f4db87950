' Declares part of the main Windows Forms window: its menu items, buttons, labels and picture box,
' a few private string and decimal fields, and three native Windows functions for turning an IPv4
' address into a network adapter's hardware address. SendARP expects the integer form that
' inet_addr produces, and CopyMemory moves the bytes SendARP writes into a byte buffer.
Imports System.Runtime.InteropServices
Imports System.Threading
Imports WebCam_Capture
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Security.Cryptography

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class homepage
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these controls WithEvents lets methods attach to their events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents MedicalCertificateToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents RiskBondToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents DischargeSummaryReportToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ImportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PatientRegistationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button17 As Button
    Friend WithEvents InsuranceAayushmanToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InsuranceInToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VaccineCertificateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VaccineCertificateToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents OpticalBillToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaleOrderToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents SaleReportToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents DuesReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RegBillNoZeroListToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpdAdviceMedicineAutoSetToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpdAdviceTestToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EmployeeNameListToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label8 As Label
    Friend WithEvents LabTestReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LabTestSaleReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents FiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProfitAndLossToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EmailToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SetupToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents AllServToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckLabSampleBillingErrorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PictureBox7ckinfo As PictureBox
    Friend WithEvents IPDRegistrationDirectToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lblregopentype As Label
    Friend WithEvents PersonNameToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents btnregistrationwithopddigital As Button
    Friend WithEvents DigitalDashBoardToolStripMenuItem As ToolStripMenuItem

    Private pathname As String
    Private h As String
    Private ippcname As String
    Private activesw As String
    Private regformopen As String
    Private Declare Function inet_addr Lib "wsock32.dll" (ByVal s As String) As Integer
    ''' <summary>
    ''' Returns 0 on success; PhyAddrLen is in and out, holding the buffer size in bytes before the
    ''' call and the number of bytes written after it, while a SrcIP of 0 lets Windows pick the
    ''' interface.
    ''' </summary>
    Private Declare Function SendARP Lib "iphlpapi.dll" (ByVal DestIP As Integer, ByVal SrcIP As Integer, ByRef pMACAddr As Integer, ByRef PhyAddrLen As Integer) As Integer
    ''' <summary>
    ''' Copies bcount bytes from src's address to dst's; passing a Byte array's first element ByRef
    ''' fills that array, so a bcount of 4 fills elements 0 through 3.
    ''' </summary>
    Private Declare Sub CopyMemory Lib "kernel32" Alias "RtlMoveMemory" (ByRef dst As Byte, ByRef src As Integer, ByVal bcount As Integer)
    Private ipdpay As Decimal

End Class
