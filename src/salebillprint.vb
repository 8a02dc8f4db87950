' Declares part of a Windows Forms form class: its WithEvents control fields, a block of
' form-level working variables, a constructor and a Dispose override. The constructor calls
' InitializeComponent as its only step, so any control setup the form needs has to come from that
' call. Dispose releases the components container first and then always hands off to the base
' form.
Imports System
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Data.Sql
Imports System.Math
Imports System.Data.SqlClient
Imports System.Drawing.Printing.PrinterSettings
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class salebillprint
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, any handler declared with Handles on one of them is
    ''' attached to whatever object is assigned to the field, and it moves to the new object each
    ''' time the field is reassigned.
    ''' </summary>
    Friend WithEvents Column19 As DataGridViewTextBoxColumn
    Friend WithEvents Column20 As DataGridViewTextBoxColumn
    Friend WithEvents Column21 As DataGridViewTextBoxColumn
    Friend WithEvents Column22 As DataGridViewTextBoxColumn
    Friend WithEvents Column23 As DataGridViewTextBoxColumn
    Friend WithEvents Column24 As DataGridViewTextBoxColumn
    Friend WithEvents Column33 As DataGridViewTextBoxColumn
    Friend WithEvents txtchallanno As TextBox
    Friend WithEvents Label72 As Label
    Friend WithEvents txtroadpermitno As TextBox
    Friend WithEvents Label73 As Label
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents txtkeypresson As TextBox
    Friend WithEvents txtbillfrieght As TextBox
    Friend WithEvents RadioButton4 As RadioButton
    Friend WithEvents txtbalancefrieght As TextBox
    Friend WithEvents Button15 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents txtreceiveamt As TextBox
    Friend WithEvents Label74 As Label
    Friend WithEvents txtmrprate As TextBox
    Friend WithEvents txtbalanceamt As TextBox
    Friend WithEvents Label75 As Label
    Friend WithEvents cmbinvformat As ComboBox
    Friend WithEvents CheckBox4 As CheckBox
    ''' <summary>
    ''' Column1 is a button column, unlike its neighbours, so clicks on its cells reach the code
    ''' through the grid's cell events rather than through a Button Click event.
    ''' </summary>
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents Column14 As DataGridViewTextBoxColumn
    Friend WithEvents Column12 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column11 As DataGridViewTextBoxColumn
    Friend WithEvents Column13 As DataGridViewTextBoxColumn
    Friend WithEvents Column15 As DataGridViewTextBoxColumn
    Friend WithEvents Column16 As DataGridViewTextBoxColumn
    Friend WithEvents Column25 As DataGridViewTextBoxColumn
    Friend WithEvents Column26 As DataGridViewTextBoxColumn
    Friend WithEvents Column32 As DataGridViewTextBoxColumn
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents CheckBox6 As CheckBox
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents Button10 As Button
    Friend WithEvents RichTextBox2 As RichTextBox
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents Label4 As Label

    ''' <summary>
    ''' These Dim fields are private instance state shared by the form's methods. inc and sval start
    ''' at 0, the Decimals start at 0, and the Strings and the WebRequest start as Nothing until
    ''' something assigns them.
    ''' </summary>
    Dim inc As Integer = 0
    Dim inv, taxrate, saleratepro As Decimal
    Dim bcodeflag, likeproduct As Decimal
    Dim curcell As Decimal
    Dim sval As Integer = 0
    Dim noon, nooff, increasestock, taxtot, roundoff, netamount, cessprint As Decimal
    Dim disamtgride, taxamtgride, onamtgride, maxnodecimal, posstockmaintain As Decimal
    Dim neg As Integer
    ''' <summary>
    ''' unıtname is spelled with a dotless ı, so it is a separate identifier from unitname further
    ''' down, and the two fields never share a value.
    ''' </summary>
    Dim unıtname, add1, add2, mob1, mode, statename, gstno, dlno, stockpos As String
    Dim pack, hsncode, unitproduct, posproductlist As String
    Dim d, f, m, r, n As String
    Dim a, b, c As Decimal
    Dim request As System.Net.WebRequest
    Dim mfg As String
    Dim noofcase As String
    Dim groupname As String
    Dim expdate As String
    Dim mfgname As String
    Dim mrprate As String
    Dim netrnd As String
    Dim unitname As String
    Dim Fixrate As Decimal

    ''' <summary>
    ''' Control fields stay Nothing until InitializeComponent has run, so any code added here must
    ''' come after that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees MyBase.Dispose runs even if disposing the components container
        ' throws.
        Try
            ' When disposing is False, the call comes from finalization, and the components
            ' container is left alone. It is also skipped when no container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
