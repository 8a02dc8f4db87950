' Declares a Windows Forms window: its constructor, its disposal of designer components, the grid
' columns, buttons, check boxes, date pickers, labels and text boxes it exposes with events, and
' many form-level fields for amounts, counters and party or company text. No method shown here
' reads or writes those fields. They live as long as the form instance and are shared by every
' method of the class.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Math
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ladgeraccountsingle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent is called first so that the controls it sets up exist before anything
    ''' else touches the form.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the component container
        ' throws.
        Try
            ' Components are released only on an explicit Dispose (disposing is True) and only
            ' when the container was created, since it stays Nothing if no designer components
            ' were registered.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form releases its window handle and child controls here, after the form's
            ' own cleanup.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events, and assigning a new object
    ''' to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2opening As System.Windows.Forms.DataGridView
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePicker2oppstart As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker3oppend As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtoppamtdatewise As System.Windows.Forms.TextBox
    Friend WithEvents txtcropp As System.Windows.Forms.TextBox
    Friend WithEvents txtbalopp As System.Windows.Forms.TextBox
    Friend WithEvents txtdramtopp As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewLinkColumn1 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblremarks As System.Windows.Forms.Label
    Friend WithEvents lblaccountname As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button

    ''' <summary>
    ''' A single shared reader field means an open reader keeps its connection busy until it is
    ''' closed, so it must be closed before another command reuses that connection.
    ''' </summary>
    Dim rd As OleDbDataReader
    Dim chno As String
    Dim bankname As String
    Dim TXTTOT As Decimal
    Dim taxtot As Decimal
    Dim onamt As Decimal
    Dim netrnd As Decimal
    Dim cesstaxamt As Decimal
    Dim maxno As Decimal
    Dim onmultibarcode As Decimal
    Dim ongst As Decimal
    Dim onamtcess As Decimal
    Dim gstamtcess As Decimal
    Dim cessamt As Decimal
    Dim totaltaxcess As Decimal
    Dim recamt As Decimal
    ''' <summary>
    ''' Starts at 0 when the form is constructed.
    ''' </summary>
    Dim inc As Integer = 0
    Dim A As Decimal
    Dim balanceamtprint As Decimal
    Dim CREDITAMT As Decimal
    Dim balanceamt As Decimal
    Dim netamount As Decimal
    Dim tottalmiddledis As Decimal
    Dim rounded As Decimal
    Dim cessprint As Decimal
    Dim roqty As Decimal
    Dim mrptot As Decimal
    Dim ratetot As Decimal
    Dim plusplus As Decimal
    Dim bcodeflag As Integer
    Dim editchk As Integer
    Dim mobchk As Integer
    ''' <summary>
    ''' In VB.NET one As clause applies to every name in the list, so both of these are String.
    ''' </summary>
    Dim companyname, groupname As String
    Dim schemevalue As Decimal
    Dim retailbill As Integer
    Dim invno As Integer
    Dim roundoff As Integer
    Dim PARTYDL As Integer
    ''' <summary>
    ''' Holds no request until one is assigned, so it is Nothing after construction.
    ''' </summary>
    Dim request As System.Net.WebRequest
    Dim sval As Integer = 0
    Dim netamtmod As Decimal = 0

    ''' <summary>
    ''' All three names share the one Decimal type and start at 0.
    ''' </summary>
    Dim valueno, rt, decimalc As Decimal
    Dim salerate, purrate As Decimal
    Dim disbefore As Decimal

    Dim batchqty As Decimal
    Dim negativebill As Decimal
    Dim stopsalemobno As Decimal
    ''' <summary>
    ''' The Integer 0 is implicitly converted, so the field starts as the text "0" rather than an
    ''' empty or Nothing string.
    ''' </summary>
    Dim cases As String = 0
    Dim mfg As String
    Dim pack As String
    Dim autoratecal As String
    Dim hsn As String

    Dim hprint As Integer
    Dim salesman As String
    Dim route As String
    ''' <summary>
    ''' Every name on this line is a String and starts as Nothing until assigned, so string
    ''' operations on an unset field must allow for Nothing.
    ''' </summary>
    Dim TINVAT, phone1, state, commailid, chnomoney, chdate, banknamemoney As String
    ''' <summary>
    ''' As above, every field on this line is a String that starts as Nothing.
    ''' </summary>
    Dim personname, name, add1, add2, tin, phone11, phone2, city, dl, cst, GST, PARTYDLNO, PANCARD, AADHAR, FLN As String
    ''' <summary>
    ''' Same rule: all of these are Strings and start as Nothing.
    ''' </summary>
    Dim cotherinfo1, cinvtype, cotherinfo2, ctinvat, cadd1, cmob1, ccstno, cadd2, cmob2, ccompanywork, ctermcon, cterm1, cterm2, cterm3, cterm4, cforcompany As String

End Class
