' Declares a Windows Forms window as a partial class whose instance state is shared with every
' other part of the class. The constructor runs InitializeComponent first, and the Dispose
' override frees the component container before handing cleanup to the base Form. The rest of the
' class holds controls and grid columns in WithEvents fields, plus private numeric, string and
' web-request fields that keep working values for the form's instance.
Imports System
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports System.Drawing.Bitmap
Imports System.Net
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class posquotationentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent has to run before any other code of the form reads the control fields,
    ''' because until something assigns them they hold Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even when disposing the container throws, so
        ' the base Form still releases its own resources.
        Try
            ' Disposal goes ahead only for an explicit Dispose call, where disposing is True, and
            ' only if the container was ever assigned; the IsNot Nothing test prevents a
            ' NullReferenceException on a form that never created one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing through lets the base Form tell an explicit Dispose call apart
            ' from finalizer cleanup.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses receive these objects' events, and assigning a
    ''' new object to a field moves those handlers to it; Friend access opens the fields to other
    ''' code in the same assembly.
    ''' </summary>
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtchallanno As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents txtroadpermitno As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents txtkeypresson As System.Windows.Forms.TextBox
    Friend WithEvents txtbillfrieght As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents txtbalancefrieght As System.Windows.Forms.TextBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtreceiveamt As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents txtmrprate As System.Windows.Forms.TextBox
    Friend WithEvents txtbalanceamt As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents cmbinvformat As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Plain Dim fields in a class are Private; inc and sval start at zero explicitly, while the
    ''' other numeric fields default to 0 and the string fields to Nothing.
    ''' </summary>
    Dim inc As Integer = 0
    Dim inv As Decimal
    Dim taxrate As Decimal
    Dim saleratepro As Decimal
    Dim bcodeflag As Decimal
    Dim likeproduct As Decimal
    Dim curcell As Decimal
    Dim increasestock As Decimal
    Dim taxtot As Decimal
    Dim roundoff As Decimal
    Dim netamount As Decimal
    Dim cessprint As Decimal
    Dim disamtgride As Decimal
    Dim taxamtgride As Decimal
    Dim onamtgride As Decimal
    Dim maxnodecimal As Decimal
    Dim posstockmaintain As Decimal
    Dim neg As Integer
    ''' <summary>
    ''' The name unıtname is spelled with a dotless ı, so it is a different identifier from unitname
    ''' declared on the last field line, and the two never share a value.
    ''' </summary>
    Dim unıtname As String
    Dim add1 As String
    Dim add2 As String
    Dim mob1 As String
    Dim mode As String
    Dim statename As String
    Dim gstno As String
    Dim dlno As String
    Dim stockpos As String
    Dim pack As String
    Dim hsncode As String
    Dim unitproduct As String
    Dim posproductlist As String
    Dim sval As Integer = 0
    ''' <summary>
    ''' noon and nooff are declared Private explicitly, but that gives them the same access as the
    ''' Dim fields around them.
    ''' </summary>
    Private noon As Decimal
    Private nooff As Decimal
    Dim d As String
    Dim f As String
    Dim m As String
    Dim r As String
    Dim n As String
    Dim a As Decimal
    Dim b As Decimal
    Dim c As Decimal
    ''' <summary>
    ''' request stays Nothing until some method assigns a System.Net WebRequest to it.
    ''' </summary>
    Dim request As WebRequest
    ''' <summary>
    ''' This single Private statement declares eight String fields, and each of them starts as
    ''' Nothing.
    ''' </summary>
    Private mfg, noofcase, groupname, expdate, mfgname, mrprate, netrnd, unitname As String
End Class
