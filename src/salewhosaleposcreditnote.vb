' Declares one part of a partial Windows Forms class: the designer-managed controls and the
' form-level state that the class's other members share. The WithEvents control fields let handler
' methods bind to control events through Handles clauses. The Dim fields after them keep values
' between those handler calls. Every field is an instance member, so any member of the class can
' read or overwrite it, and the order in which handlers run decides what each field holds when it
' is read.
Imports System
Imports System.Data.OleDb
Imports System.IO.File
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Math
Imports CrystalDecisions.ReportSource
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Bitmap
Imports System.Drawing.Graphics
Imports System.Drawing.Color
Imports System.Drawing.Printing
Imports System.Drawing.Font
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports KeepAutomation.Barcode
Imports KeepAutomation.Barcode.Crystal
Imports System.Drawing.Imaging
Imports Microsoft.VisualBasic
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports QRCoder
Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class salewhosaleposcreditnote
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control visible across the assembly, and WithEvents lets the class attach
    ''' handlers with Handles. If one of these fields is reassigned, those handlers detach from the
    ''' old control and attach to the new one.
    ''' </summary>
    Friend WithEvents Column47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbgodownbranchname As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblacualrate As System.Windows.Forms.Label
    Friend WithEvents lblgodownname As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Class-level Dim fields are Private. Reference types such as this Graphics and the Bitmap
    ''' below start as Nothing, so using them before assignment raises NullReferenceException.
    ''' </summary>
    Dim g As System.Drawing.Graphics
    ''' <summary>
    ''' These sizes and the other Integer fields start at 0. With VB's default overflow checking,
    ''' Integer arithmetic that goes past 2,147,483,647 throws OverflowException.
    ''' </summary>
    Dim companysize, productsize, mrpsize, saleratesize As Integer

    ''' <summary>
    ''' A Bitmap holds unmanaged GDI+ memory, which stays allocated after the field is reassigned
    ''' until the old image is disposed or finalized.
    ''' </summary>
    Dim image As System.Drawing.Bitmap

    Dim totalqty, barcodenoimg, count As Integer
    ''' <summary>
    ''' String fields start as Nothing. Calling an instance method such as Trim on one before it is
    ''' assigned throws NullReferenceException.
    ''' </summary>
    Dim itemsnoonoof, itemnameonoff, itembatchnoonoof As String
    Dim printheadname, printheadsize, printheadleftright, printheadupdown, printheadonoff As String
    ''' <summary>
    ''' Each line through itemheader declares five strings under one prefix, so a new group means
    ''' declaring all five names and assigning each. Because every setting is a String, a numeric
    ''' entry must be converted before arithmetic: CInt on "12" gives 12, while a non-numeric value
    ''' throws InvalidCastException.
    ''' </summary>
    Dim companyname, companyfontsize, companyleftright, companyupdown, companyonoff As String
    Dim companyadd1, companyadd1fontsize, companyadd1leftright, companyadd1updown, companyadd1onoff As String
    Dim companyadd2, companyadd2fontsize, companyadd2leftright, companyadd2updown, companyadd2onoff As String
    Dim companyemail, companyemailfontsize, companyemailleftright, companyemailupdown, companyemailonoff As String
    Dim companywebsite, companywebsitefontsize, companywebsiteleftright, companywebsiteupdown, companywebsiteonoff As String
    Dim companymobno, companymobnofontsize, companymobnoleftright, companymobnoupdown, companymobnoonoff As String
    Dim companydlno, companydlnofontsize, companydlnoleftright, companydlnoupdown, companydlnoonoff As String
    Dim companygstno, companygstnofontsize, companygstnoleftright, companygstnoupdown, companygstnoonoff As String
    Dim companyfoodno, companyfoodnofontsize, companyfoodnoleftright, companyfoodnoupdown, companyfoodnoonoff As String
    Dim companyline1, companyline1fontsize, companyline1leftright, companyline1updown, companyline1onoff As String
    Dim companyline2, companyline2fontsize, companyline2leftright, companyline2updown, companyline2onoff As String
    Dim companyline3, companyline3fontsize, companyline3leftright, companyline3updown, companyline3onoff As String
    ''' <summary>
    ''' This group lists its suffixes in a different order from the company lines. The order of
    ''' names in a Dim list has no effect on behaviour.
    ''' </summary>
    Dim itemheaderonoff, itemheaderupdown, itemheaderleftright, itemheaderfontsize, itemheadername As String

    ''' <summary>
    ''' In a Dim line with several names and one As clause, every name gets that type, so all nine
    ''' settings here are String.
    ''' </summary>
    Dim billformatname, pathname, scrollexp, softwaretype, likeproduct, negativeqtysetup, stopcursor, salesmanshowhide, printdoswin As String
    Dim mfg, pack, hsn As String

    ''' <summary>
    ''' Decimal stores base-10 values exactly, so 0.1 + 0.2 equals 0.3, which Double does not
    ''' guarantee. Math.Round on a Decimal defaults to banker's rounding, so 2.5 rounds to 2 and 3.5
    ''' rounds to 4.
    ''' </summary>
    Dim roundoff, netrnd As Decimal
    Dim netamount, netamtfinal, totalamtreturn, totaltaxreturn, totaldisreturn, netamtreturn As Decimal
    Dim itemamt, saleratemaster, disamtmid, taxableamtmid, taxamtmid As Decimal
    Dim pointofsaleserial As Decimal
    Dim realstock, disamt1, netsalerate1, salerateitem, freeqty As Decimal
    Dim casebox As Decimal
    ''' <summary>
    ''' Decimal fields start at 0 and keep their last value until reassigned. A sum built by adding
    ''' to one of them carries over from earlier calls unless it is set back to 0 first.
    ''' </summary>
    Dim opdr, opcr, balance, cramt, dramt As Decimal
    Dim erroshow, batchshow, incusiverate As Decimal
End Class
