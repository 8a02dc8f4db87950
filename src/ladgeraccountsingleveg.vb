' Declares a designer-built Windows Forms window: its group boxes, text boxes, labels, buttons,
' date pickers, check boxes, a combo box and two grids, followed by form-level fields. Those
' fields are a shared OleDb reader, a WebRequest, many Decimal accumulators and many string and
' integer holders that any method of the partial class can read or overwrite between events. The
' constructor builds the controls through InitializeComponent before anything else touches them.
' Dispose releases the designer's component container and then always hands off to the base Form.
Imports System.Data.OleDb
Imports System.Net
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ladgeraccountsingleveg
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in the partial class attach to these controls with Handles clauses;
    ''' each field stays Nothing until InitializeComponent assigns it.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents lblsearch As System.Windows.Forms.Label
    Friend WithEvents txtdaterange As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The grid's ten columns are the Column fields declared below.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtcramt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents txtopp As System.Windows.Forms.TextBox
    Friend WithEvents txtdramt As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents txtbal As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    ''' <summary>
    ''' TextBox3 and txtpartymob1 are declared as Label, so despite their names they only display
    ''' text and take no typed input.
    ''' </summary>
    Friend WithEvents TextBox3 As System.Windows.Forms.Label
    Friend WithEvents txtpartymob1 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' RadioButton1 is declared as a CheckBox, so it toggles independently rather than joining a
    ''' radio group.
    ''' </summary>
    Friend WithEvents RadioButton1 As System.Windows.Forms.CheckBox
    Friend WithEvents datefromsale As System.Windows.Forms.DateTimePicker
    Friend WithEvents datetosale As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Column4 is a link column, so its cells render as hyperlinks and report clicks through the
    ''' grid's CellContentClick event, not through cell editing.
    ''' </summary>
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Two further pickers sit beside DateTimePicker1 and DateTimePicker2, giving four single-date
    ''' pickers in addition to datefromsale and datetosale.
    ''' </summary>
    Friend WithEvents DateTimePicker2opp1st As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2opp2nd As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtdropp As System.Windows.Forms.TextBox
    Friend WithEvents txtcropp As System.Windows.Forms.TextBox
    Friend WithEvents txtoppmain As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' DataGridView2 repeats the first grid's layout in the same order: two text columns, one link
    ''' column, then seven text columns.
    ''' </summary>
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewLinkColumn1 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents txtretunamt As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label

    ''' <summary>
    ''' A single reader field is shared by every method, so a reader left open here keeps its OleDb
    ''' connection busy until it is closed.
    ''' </summary>
    Dim rd As OleDbDataReader
    Private chno As String
    Private bankname As String

    ''' <summary>
    ''' Decimal fields start at 0 in VB and keep their last value between events, so any running
    ''' total must be reset before it is recomputed.
    ''' </summary>
    Dim opppur As Decimal
    Dim oppsale As Decimal
    Dim opprec As Decimal
    Dim oppvou As Decimal
    Dim oppjoucramt As Decimal
    Dim oppjoudramt As Decimal
    Dim oppbalanceamt As Decimal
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

    ''' <summary>
    ''' Explicitly starts at 0 and, being form-level, keeps counting across calls unless some method
    ''' resets it.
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
    Dim companyname As String
    Dim groupname As String
    Dim schemevalue As Decimal
    Dim retailbill As Integer
    Dim invno As Integer
    Dim roundoff As Integer
    Dim PARTYDL As Integer

    ''' <summary>
    ''' Request object held at form level, so it persists between the method calls that use it.
    ''' </summary>
    Dim request As WebRequest
    Dim sval As Integer = 0
    Dim netamtmod As Decimal = 0
    Dim valueno As Decimal
    Dim rt As Decimal
    Dim decimalc As Decimal
    Dim salerate As Decimal
    Dim purrate As Decimal
    Dim disbefore As Decimal
    Dim batchqty As Decimal
    Dim negativebill As Decimal
    Dim stopsalemobno As Decimal
    ''' <summary>
    ''' An Integer literal assigned to a String is converted implicitly, so cases starts as the text
    ''' "0", not as an empty string.
    ''' </summary>
    Dim cases As String = 0
    Dim mfg As String
    Dim pack As String
    Dim autoratecal As String
    Dim hsn As String
    Dim hprint As Integer
    Dim salesman As String
    Dim route As String
    Dim TINVAT As String
    Dim phone1 As String
    Dim state As String
    Dim commailid As String
    Dim chnomoney As String
    Dim chdate As String
    Dim banknamemoney As String
    Dim personname As String
    ''' <summary>
    ''' VB ignores case, so inside this class the name field hides the inherited Name property;
    ''' MyBase.Name still reaches the control's own name.
    ''' </summary>
    Dim name As String
    Dim add1 As String
    Dim add2 As String
    Dim tin As String
    Dim phone11 As String
    Dim phone2 As String
    Dim city As String
    Dim dl As String
    Dim cst As String
    Dim GST As String
    Dim PARTYDLNO As String
    Dim PANCARD As String
    Dim AADHAR As String
    Dim FLN As String
    Dim cotherinfo1 As String
    Dim cinvtype As String
    Dim cotherinfo2 As String
    Dim ctinvat As String
    Dim cadd1 As String
    Dim cmob1 As String
    Dim ccstno As String
    Dim cadd2 As String
    Dim cmob2 As String
    Dim ccompanywork As String
    Dim ctermcon As String
    Dim cterm1 As String
    Dim cterm2 As String
    Dim cterm3 As String
    Dim cterm4 As String
    Dim cforcompany As String

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents control above is Nothing until
    ''' it does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form still frees its window handle even if
        ' disposing the components throws.
        Try
            ' When disposing is False, other managed objects may already be finalized, so the
            ' container is touched only on an explicit dispose, and the Nothing check covers a
            ' form with no container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call runs last so that child components are released before the form's own
            ' resources.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
