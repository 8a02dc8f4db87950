' Declares the controls and private state of a Windows Forms window as one part of a partial
' class. The constructor calls InitializeComponent once. The Dispose override releases the
' components container before handing off to the base Form, so setup and teardown bracket the
' form's lifetime in a fixed order. The private fields keep values between event handlers for as
' long as the form instance lives.
Imports System.Data.SqlClient
Imports System.Drawing.Printing.PrintDocument
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class inventoryproductlistflexwork
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared WithEvents, so assigning a control to it hooks up any handler
    ''' that names the field in a Handles clause, and reassigning it unhooks the old control. Friend
    ''' lets other code in the same assembly reach these controls directly.
    ''' </summary>
    Friend WithEvents txtserialno As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmbgroup As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblscheme As System.Windows.Forms.Label
    Friend WithEvents lblsupplier As System.Windows.Forms.Label
    Friend WithEvents lblrackno As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lblconvpack As System.Windows.Forms.Label
    Friend WithEvents lblperbox As System.Windows.Forms.Label
    Friend WithEvents lblbarcode As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents lblprofitper As System.Windows.Forms.Label
    Friend WithEvents lblsalerate As System.Windows.Forms.Label
    Friend WithEvents lblpurrate As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents lblsalt As System.Windows.Forms.Label
    Friend WithEvents lblgstper As System.Windows.Forms.Label
    Friend WithEvents lblhsncode As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents lblrealtimestock As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents txtcessamt As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txtcessper As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button

    ''' <summary>
    ''' None of these fields has an initializer, so each Decimal and Integer starts at zero and each
    ''' String at Nothing until code assigns it. Any code that reads one of them before it is set
    ''' gets those defaults.
    ''' </summary>
    Private likeproduct As Decimal
    Private showstocktype As Decimal
    Private accountidno As Decimal
    Private fifobatchsale As Decimal
    Private batchcount As Decimal
    Private curcell As Integer

    Private counter As Integer
    Private CompanyName As String
    Private groupname As String

    ''' <summary>
    ''' The attribute makes the debugger step over this constructor by default. InitializeComponent
    ''' must run before any control field is touched, because every WithEvents field starts out as
    ''' Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the components container
        ' throws, so the base form's own cleanup still happens.
        Try
            ' When disposing is False, the call comes from finalization, where other managed
            ' objects may already be gone, so the container is disposed only on an explicit
            ' Dispose. The null check covers a form that never created a components container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
