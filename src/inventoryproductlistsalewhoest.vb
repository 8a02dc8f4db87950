' Declares the designer half of a Windows Forms window: its constructor, its disposal override,
' and the control fields and form-level values that the class's methods share. Construction hands
' off to InitializeComponent. Disposal releases the components container before the base Form
' cleanup runs. Controls are declared WithEvents, so event handlers can attach to them through
' Handles clauses.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Color
Imports System.Drawing.Brushes
Imports System.Drawing.Pen
Imports System.Drawing.Font
Imports System.Drawing.Text
Imports System.Windows.Forms
Imports System.String
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports KeepAutomation.Barcode
Imports KeepAutomation.Barcode.Crystal

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class inventoryproductlistsalewhoest
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before any other code reads a control field, because each
    ''' WithEvents field holds Nothing until it is assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the container throws, so the
        ' form and its child controls are still released.
        Try
            ' Managed components are freed only when disposing is True, which is the call from
            ' Dispose(). When it is False the call comes from finalization, and other managed
            ' objects may already be gone. The container can also be Nothing if nothing was ever
            ' placed in it, so it is checked first.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call must come last, after this class has released what it owns, so the
            ' base cleanup works on a form whose extra resources are already gone.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind with Handles clauses. Assigning a different control to one of
    ''' these fields moves those handlers to the new control and detaches them from the old one.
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
    ''' <summary>
    ''' The lbl-prefixed labels are the ones given names instead of numbers, which sets them apart
    ''' from the numbered caption labels around them.
    ''' </summary>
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
    Friend WithEvents txtcessamt As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txtcessper As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents txtrackno As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents lblminqty As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents lblrealtimestock As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents lblpurcost As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents lblnetpurrate As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label

    ''' <summary>
    ''' A Dim at class level makes each of these a Private field, shared by every method of one form
    ''' instance and reset only when a new form is created. The Decimal and Integer fields start at
    ''' 0, and CompanyName and groupname start as Nothing, so code that reads them must expect these
    ''' defaults until a value is assigned.
    ''' </summary>
    Dim likeproduct As Decimal
    Dim showstocktype As Decimal
    Dim accountidno As Decimal
    Dim fifobatchsale As Decimal
    Dim batchcount As Decimal
    Dim curcell As Integer
    Dim counter As Integer
    Dim CompanyName As String
    Dim groupname As String

End Class
