' Declares the designer-generated half of a Windows Forms form: the constructor builds the
' interface through InitializeComponent, and Dispose releases the designer's component container
' before handing off to the base Form. The fields hold the form's text boxes, labels, combo boxes,
' group boxes, grid, picture box and other controls. They also hold drawing state (a Graphics,
' fonts, a Bitmap and integer counters) that the rest of the partial class can share.
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports KeepAutomation
Imports KeepAutomation.Barcode
Imports System.Drawing.Imaging
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class barcodesetdynemic
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The WithEvents control fields below have no initializers and stay Nothing until
    ''' InitializeComponent runs, so it must be called before anything touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally ensures the base Form's cleanup still runs if disposing the container
        ' throws.
        Try
            ' The container is disposed only on an explicit Dispose (disposing is True) and only
            ' if it was created; finalization skips it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs for both True and False, so the Form's own cleanup happens on every path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtbarcodepnoff As System.Windows.Forms.TextBox
    Friend WithEvents txtsizeonoff As System.Windows.Forms.TextBox
    Friend WithEvents txtmrponoff As System.Windows.Forms.TextBox
    Friend WithEvents txtproductonoff As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanyonoff As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtsaleratesize As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtmrpsize As System.Windows.Forms.TextBox
    Friend WithEvents txtproductsize As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanysize As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txtsaleratename As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtmrpname As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtcurrentqty As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmbproductshow As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' Column4 is a DataGridViewButtonColumn, so its clicks arrive through the grid's cell events
    ''' rather than as separate Button events.
    ''' </summary>
    Friend WithEvents DataGridView2account As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents txtbarcodenoitem As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txtcompanyprintname As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents cmbbarcodetagsizedefult As System.Windows.Forms.ComboBox
    Friend WithEvents Label55 As Label
    Friend WithEvents RichTextBox1 As RichTextBox

    ''' <summary>
    ''' No initializer, so g is Nothing until some other member of the class assigns it.
    ''' </summary>
    Dim g As Graphics
    ''' <summary>
    ''' All four sizes start at 0 until set.
    ''' </summary>
    Dim companysize, productsize, mrpsize, saleratesize As Integer
    ''' <summary>
    ''' Field initializers run before the constructor body, so these fonts exist before
    ''' InitializeComponent is called, and each form instance gets its own Font objects.
    ''' </summary>
    Dim fntcom As Font = New Font("VERDANA", 10, FontStyle.Bold)
    Dim fntmrp As Font = New Font("VERDANA", 9, FontStyle.Regular)
    Dim fnt As Font = New Font("VERDANA", 8, FontStyle.Bold)
    Dim fnt1 As Font = New Font("VERDANA", 8, FontStyle.Regular)
    ''' <summary>
    ''' If a requested family is not installed, the GDI+ Font constructor falls back to a default
    ''' family rather than failing.
    ''' </summary>
    Dim fntindianrup As Font = New Font("Rupee Foradian", 10, FontStyle.Bold)
    ''' <summary>
    ''' With no unit or style given, the size is in points and the style is Regular.
    ''' </summary>
    Dim bcodefnt As Font = New Font("Free 3 of 9 Extended", 30)
    ''' <summary>
    ''' image is Nothing until assigned.
    ''' </summary>
    Dim image As Bitmap
    ''' <summary>
    ''' These three counters start at 0 for each new form instance.
    ''' </summary>
    Dim totalqty As Integer
    Dim barcodenoimg As Integer
    Dim count As Integer
End Class
