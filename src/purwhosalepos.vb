' Declares part of a Windows Forms form class: interface controls and grid columns held as Friend
' WithEvents fields, plus private String and Decimal fields that keep state on the form instance.
' Because these are instance fields, every method and event handler of the same form shares them,
' and values persist between calls until code overwrites them.
Imports System.Data.SqlClient
Imports System.IO.File
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Drawing.Imaging
Imports QRCoder
Imports Microsoft.Office.Interop.Excel
Imports System.Security.Cryptography
Imports KeepAutomation.Barcode
Imports KeepAutomation.Barcode.Bean
Imports KeepAutomation.Barcode.Crystal
Imports System.Drawing.Drawing2D
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class purwhosalepos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared without an initializer, so it stays Nothing until assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class attach to a control's events through Handles clauses,
    ''' and Friend makes the control reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents lblcalculation As System.Windows.Forms.Label
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbgodownbranchname As System.Windows.Forms.ComboBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents txtsaltcode As System.Windows.Forms.TextBox
    Friend WithEvents lblaccgroup As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    ''' <summary>
    ''' Holding each column as a field lets code refer to the column object directly instead of
    ''' looking it up by index or name; the order of these declarations does not set the grid's
    ''' column order.
    ''' </summary>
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
    Friend WithEvents Column38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label131 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each text box holds a string, so any arithmetic needs its Text converted to a number first,
    ''' and empty or non-numeric text has to be handled at that point.
    ''' </summary>
    Friend WithEvents txtfrieghtamt As System.Windows.Forms.TextBox
    Friend WithEvents txtdisperfoot As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents txtdisperamtfoot As System.Windows.Forms.TextBox

    ''' <summary>
    ''' A class-level Dim is private to the class; these strings start as Nothing until assigned.
    ''' </summary>
    Dim billformatname, pathname, scrollexp, softwaretype, likeproduct, negativeqtysetup As String
    ''' <summary>
    ''' Decimal fields start at 0 and use base-10 arithmetic, so 0.1 + 0.2 gives exactly 0.3, which
    ''' matters when amounts are summed and compared.
    ''' </summary>
    Dim roundoff, netrnd, netamount, netamtfinal, itemamt, totalamtreturn, totaltaxreturn, totaldisreturn, netamtreturn As Decimal
    Dim realtimebalanceshow, cramttotal, dramttotal, disamtmid, taxableamtmid, taxamtmid As Decimal
    Dim pointofsaleserial, realstock, disamt1, netsalerate1, salerateitem, freeqty As Decimal
    ''' <summary>
    ''' Also Decimal and zero until assigned; since they persist on the instance, a value left from
    ''' one calculation carries into the next unless reset.
    ''' </summary>
    Dim casebox, opdr, opcr, balance, cramt, dramt, erroshow, batchshow, incusiverate As Decimal

End Class
