' Declares the private per-instance fields of the quotationentry Windows Forms class, and nothing
' here assigns or reads them.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Microsoft.Office.Interop
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class quotationentry
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Class-level Dim makes these fields Private, and String fields start as Nothing rather than
    ''' an empty string.
    ''' </summary>
    Dim billformatname As String
    Dim pathname As String
    Dim scrollexp As String
    Private softwaretype As String
    Private likeproduct As String
    Private negativeqtysetup As String
    ''' <summary>
    ''' Each Decimal field starts at zero for a new form instance and keeps its value between calls,
    ''' so it must be reset to start again from zero.
    ''' </summary>
    Dim roundoff As Decimal
    Dim netrnd As Decimal
    Dim netamount As Decimal
    Dim netamtfinal As Decimal
    Dim totalamtreturn As Decimal
    Dim totaltaxreturn As Decimal
    Dim totaldisreturn As Decimal
    Dim netamtreturn As Decimal
    Dim disamtmid As Decimal
    Dim taxableamtmid As Decimal
    Dim taxamtmid As Decimal
    Dim pointofsaleserial As Decimal
    Dim realstock As Decimal

    ''' <summary>
    ''' Decimal stores base-ten fractions exactly, so 0.1 + 0.2 gives exactly 0.3.
    ''' </summary>
    Dim disamt1 As Decimal
    Dim netsalerate1 As Decimal
    Dim salerateitem As Decimal
    Dim freeqty As Decimal
    Dim casebox As Decimal
    Dim opdr As Decimal
    Dim opcr As Decimal
    Dim balance As Decimal
    Dim cramt As Decimal
    Dim dramt As Decimal
    Dim erroshow As Decimal
    Dim batchshow As Decimal
    Dim incusiverate As Decimal

End Class
