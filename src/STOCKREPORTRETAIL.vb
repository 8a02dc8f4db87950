' Declares a Windows Forms window holding two data grids with text columns, a set of buttons and
' check boxes, a product-name search box, two combo boxes, a total-stock-value box and many label
' pairs that show one item's details, such as rates, GST percentage, HSN code, barcode, rack
' number, supplier and loose quantity. The constructor must build these controls before any of
' them is touched, and Dispose tears down the designer's components container before the base
' form. A few form-level Decimal and String fields sit alongside the controls.
Imports System.Security.Cryptography
Imports Microsoft.Office.Interop
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class stockreportretail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates and lays out every control below, so until it returns each of
    ''' those WithEvents fields is still Nothing and any code touching them would throw.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form still releases its window and child controls even
        ' when disposing the components container throws.
        Try
            ' The container is disposed only on an explicit Dispose call, where disposing is True,
            ' and not from finalization; it stays Nothing when the designer has placed no
            ' component that needs it, so the IsNot check guards that case.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing the same disposing flag keeps the base class on the same
            ' managed-or-finalizer path as this override.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Being WithEvents, assigning a new grid to this field moves any Handles-bound event handlers
    ''' onto the new instance and detaches them from the old one; the same holds for every control
    ''' field here.
    ''' </summary>
    Friend WithEvents DataGridView1itemlist As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblsearch As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    ''' <summary>
    ''' These column fields belong to the grids; a grid's cells can be read by column name, so
    ''' renaming a column can break lookups that use its name.
    ''' </summary>
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Holds a total shown as text, so any arithmetic on it has to convert the string first, and
    ''' empty or non-numeric text will fail that conversion.
    ''' </summary>
    Friend WithEvents txttotalstockvalue As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    ''' <summary>
    ''' The lbl-prefixed labels below show one item's values, each next to a numbered caption label.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblrealtimestock As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lblminqty As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblscheme As System.Windows.Forms.Label
    Friend WithEvents lblsupplier As System.Windows.Forms.Label
    Friend WithEvents lblrackno As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lblconvpack As System.Windows.Forms.Label
    Friend WithEvents lblperbox As System.Windows.Forms.Label
    Friend WithEvents lblbarcode As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblprofitper As System.Windows.Forms.Label
    Friend WithEvents lblsalerate As System.Windows.Forms.Label
    Friend WithEvents lblpurrate As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblsalt As System.Windows.Forms.Label
    Friend WithEvents lblgstper As System.Windows.Forms.Label
    Friend WithEvents lblhsncode As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' Typed text here is the search input; a handler reacting to each change fires on every
    ''' keystroke.
    ''' </summary>
    Friend WithEvents txtprosuctnamesearch As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents lblmrp As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents lblmrprate As System.Windows.Forms.Label
    ''' <summary>
    ''' Items in this combo box and in ComboBox2 are strings until filled, and SelectedItem is
    ''' Nothing while nothing is chosen.
    ''' </summary>
    Friend WithEvents cmbcolourstock As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents lblqtyloose As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents lblqtydata As System.Windows.Forms.Label
    ''' <summary>
    ''' Its Checked state is False until the user or code sets it, matching the other check boxes.
    ''' </summary>
    Friend WithEvents chkqtyloose As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Class-level Dim makes these Private to the form; both Decimals start at zero and keep their
    ''' value between events for the form's lifetime.
    ''' </summary>
    Dim likeproduct As Decimal
    Dim stockamt As Decimal
    ''' <summary>
    ''' These Strings start as Nothing, not empty, so string methods called on them before
    ''' assignment will throw a NullReferenceException.
    ''' </summary>
    Dim name, add1, add2, tin, phone11, phone2, city, dl, cst As String
    ''' <summary>
    ''' Same defaults apply here; each field keeps its last assigned value until the form is
    ''' disposed.
    ''' </summary>
    Dim GST, PARTYDLNO, PANCARD, AADHAR, FLN As String

End Class
