' Declares the state of a designer-generated Windows Forms form. It holds WithEvents references to
' grid columns, combo boxes, check boxes, labels, text boxes, a button, a menu and a print
' document, along with private variables for drawing, running amounts and print-layout settings.
' Every field is declared at class level, so all methods of the class share the same values, and
' those values persist between event handlers for the life of the form instance. The print-layout
' strings come in groups that repeat one five-field pattern for each element, and the imported
' namespaces bring SQL Server, OLE DB, cryptography, math and printing types into scope without
' qualification.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Math
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class salewhosalepos
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, any method of the class can subscribe to their
    ''' events through a Handles clause. Assigning a different control to one of these fields moves
    ''' those handlers onto the new instance.
    ''' </summary>
    Friend WithEvents Column47 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The combo boxes expose SelectedIndexChanged and similar events to Handles clauses, and their
    ''' SelectedIndex is -1 while nothing is chosen.
    ''' </summary>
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
    Friend WithEvents cmbsalesman As System.Windows.Forms.ComboBox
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
    ''' When Print is called on this document, it raises BeginPrint and then PrintPage once per
    ''' page. The WithEvents declaration lets handlers for those events be bound by name.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents lblaccgroup As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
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
    Friend WithEvents Column51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtnotesbill As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents txtdisperamtfoot As System.Windows.Forms.TextBox
    Friend WithEvents txtdisperfoot As System.Windows.Forms.TextBox
    Friend WithEvents Label131friehgt As System.Windows.Forms.Label
    Friend WithEvents txtfrieghtamt As System.Windows.Forms.TextBox
    Friend WithEvents txtinclusiveamt As System.Windows.Forms.TextBox
    Friend WithEvents lblmobnonetamt As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' A Graphics object is only valid while its source exists, for example a PrintPage event
    ''' argument or a Bitmap. Holding it in a field does not extend that lifetime.
    ''' </summary>
    Dim g As Graphics
    ''' <summary>
    ''' These sizes are Integer, unlike the print-layout font sizes further down, which are stored
    ''' as strings.
    ''' </summary>
    Dim companysize As Integer
    Dim productsize As Integer
    Dim mrpsize As Integer
    Dim saleratesize As Integer

    ''' <summary>
    ''' A Bitmap wraps unmanaged GDI+ memory. Replacing this reference without calling Dispose on
    ''' the old image keeps that memory until finalization.
    ''' </summary>
    Dim image As Bitmap
    Dim totalqty As Integer
    Dim barcodenoimg As Integer
    Dim count As Integer

    ''' <summary>
    ''' Because these are Decimal, debit and credit sums stay exact in base ten. For example, 0.1 +
    ''' 0.2 gives exactly 0.3, whereas Double would give 0.30000000000000004.
    ''' </summary>
    Dim opdrparty As Decimal
    Dim opcrparty As Decimal
    Dim opbalance As Decimal
    Dim balanceparty As Integer
    Dim dramttotal As Decimal
    Dim cramttotal As Decimal
    Dim totop As Integer
    Dim totdr As Integer
    Dim totc As Integer
    Dim totb As Integer
    Dim hospitalexp As Decimal

    Dim realtimebalanceshow As Decimal

    Dim partymob As Integer

    ''' <summary>
    ''' Every Decimal field starts at 0 when the form is created and keeps its last value
    ''' afterwards. A running total must therefore be reset before it is recomputed: two passes that
    ''' each add 50 without a reset leave 100.
    ''' </summary>
    Dim saleamt As Decimal
    Dim saleamtest As Decimal
    Dim lessamtmid As Decimal
    Dim netamtmid As Decimal
    Dim taxabelamtfooter As Decimal

    ''' <summary>
    ''' String fields start as Nothing. VB's = operator treats Nothing as equal to an empty string,
    ''' but calling a method such as Trim on Nothing throws NullReferenceException.
    ''' </summary>
    Dim billingon As String
    Dim itemsnoonoof As String
    Dim itemnameonoff As String
    Dim itembatchnoonoof As String
    'Printing variable

    Dim printheadname As String
    ''' <summary>
    ''' Layout values are held as text, so drawing code must convert them before use. For example,
    ''' CSng("12") gives 12.0, while a non-numeric string makes the conversion throw
    ''' InvalidCastException.
    ''' </summary>
    Dim printheadsize As String
    Dim printheadleftright As String
    Dim printheadupdown As String
    Dim printheadonoff As String

    ''' <summary>
    ''' Each printable element below repeats the same five-field pattern: text, font size,
    ''' horizontal offset, vertical offset and an on/off flag. Adding a new element means declaring
    ''' all five.
    ''' </summary>
    Dim companyname As String
    Dim companyfontsize As String
    Dim companyleftright As String
    Dim companyupdown As String
    Dim companyonoff As String

    Dim companyadd1 As String
    Dim companyadd1fontsize As String
    Dim companyadd1leftright As String
    Dim companyadd1updown As String
    Dim companyadd1onoff As String

    Dim companyadd2 As String
    Dim companyadd2fontsize As String
    Dim companyadd2leftright As String
    Dim companyadd2updown As String
    Dim companyadd2onoff As String

    Dim companyemail As String
    Dim companyemailfontsize As String
    Dim companyemailleftright As String
    Dim companyemailupdown As String
    Dim companyemailonoff As String

    Dim companywebsite As String
    Dim companywebsitefontsize As String
    Dim companywebsiteleftright As String
    Dim companywebsiteupdown As String
    Dim companywebsiteonoff As String

    Dim companymobno As String
    Dim companymobnofontsize As String
    Dim companymobnoleftright As String
    Dim companymobnoupdown As String
    Dim companymobnoonoff As String

    Dim companydlno As String
    Dim companydlnofontsize As String
    Dim companydlnoleftright As String
    Dim companydlnoupdown As String
    Dim companydlnoonoff As String

    Dim companygstno As String
    Dim companygstnofontsize As String
    Dim companygstnoleftright As String
    Dim companygstnoupdown As String
    Dim companygstnoonoff As String

    Dim companyfoodno As String
    Dim companyfoodnofontsize As String
    Dim companyfoodnoleftright As String
    Dim companyfoodnoupdown As String
    Dim companyfoodnoonoff As String

    Dim companyline1 As String
    Dim companyline1fontsize As String
    Dim companyline1leftright As String
    Dim companyline1updown As String
    Dim companyline1onoff As String

    Dim companyline2 As String
    Dim companyline2fontsize As String
    Dim companyline2leftright As String
    Dim companyline2updown As String
    Dim companyline2onoff As String

    Dim companyline3 As String
    Dim companyline3fontsize As String
    Dim companyline3leftright As String
    Dim companyline3updown As String
    Dim companyline3onoff As String

    ''' <summary>
    ''' The item header uses the same five settings as the elements above, but declares them in
    ''' reverse order.
    ''' </summary>
    Dim itemheaderonoff As String
    Dim itemheaderupdown As String
    Dim itemheaderleftright As String
    Dim itemheaderfontsize As String
    Dim itemheadername As String

    ''' <summary>
    ''' These are plain configuration strings with no default beyond Nothing, so whatever reads them
    ''' sees Nothing until they are assigned.
    ''' </summary>
    Dim billformatname As String
    Dim pathname As String
    Dim scrollexp As String
    Dim softwaretype As String
    Dim likeproduct As String
    Dim negativeqtysetup As String
    Dim stopcursor As String
    Dim salesmanshowhide As String
    Dim printdoswin As String

    Dim mfg As String
    Dim pack As String
    Dim hsn As String
    ''' <summary>
    ''' The return totals are Decimal, so they carry fractional amounts without binary rounding
    ''' error.
    ''' </summary>
    Dim totalamtreturn As Decimal
    Dim totaltaxreturn As Decimal
    Dim totaldisreturn As Decimal
    Dim netamtreturn As Decimal
    Dim itemamt As Decimal
    Dim saleratemaster As Decimal
    Dim realtimebalanceparty As Decimal

    ''' <summary>
    ''' Intermediate amounts kept at class level are visible to every method. A value computed in
    ''' one handler is still present when another handler runs later.
    ''' </summary>
    Dim disamtmid As Decimal
    Dim taxableamtmid As Decimal
    Dim taxamtmid As Decimal
    Dim pointofsaleserial As Decimal
    Dim realstock As Decimal
    Dim disamt1 As Decimal
    Dim netsalerate1 As Decimal
    Dim salerateitem As Decimal
    Dim freeqty As Decimal
    Dim casebox As Decimal

    Dim opdr As Decimal
    Dim opcr As Decimal
    Dim balance As Decimal
    Dim cramt As Decimal
    Dim dramt As Decimal
    Dim erroshow As Decimal
    Dim batchshow As Decimal
    Dim incusiverate As Decimal


    ''' <summary>
    ''' Decimal holds 28 to 29 significant digits, which is ample for currency totals of any
    ''' realistic size.
    ''' </summary>
    Dim netamount As Decimal
    Dim netamtfinal As Decimal
    ''' <summary>
    ''' Because System.Math is imported, Round can be called without a qualifier. Round on a Decimal
    ''' uses banker's rounding by default, so Round(2.5D) gives 2 and Round(3.5D) gives 4. Passing
    ''' MidpointRounding.AwayFromZero changes 2.5 to 3.
    ''' </summary>
    Dim roundoff As Decimal
    Dim netrnd As Decimal
End Class
