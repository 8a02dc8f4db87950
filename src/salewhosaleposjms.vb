' Declares part of a Windows Forms form class. It holds Friend WithEvents fields for a branch
' combo box, a salesman combo box, labels, check boxes, a button, a print document and many grid
' text columns, followed by a long block of private form-level fields. Because the private fields
' are instance state, every method of the class reads and writes the same values across events
' instead of passing them as arguments. Until assigned, the fields hold only their language
' defaults: zero for numbers and Nothing for strings and objects. The Imports lines are
' file-scoped and only shorten type names written in this file.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Math
Imports System.Drawing
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class salewhosaleposjms
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents Column47 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Friend WithEvents fields are exposed as properties. Any handler declared with Handles on one
    ''' of these controls is detached from the old instance and attached to the new one whenever the
    ''' field is reassigned. Friend also lets any code in the same assembly reach them.
    ''' </summary>
    Friend WithEvents cmbgodownbranchname As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These are column objects, not cell data. A grid's Columns collection indexed by a string
    ''' matches each column's Name property, not the field name, so the two must be kept in step if
    ''' either changes.
    ''' </summary>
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
    ''' A PrintDocument raises PrintPage once per page after Print is called, and raises it again
    ''' while the handler sets HasMorePages to True. Anything that must survive from one page to the
    ''' next therefore has to live in fields rather than in the handler's locals.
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

    Dim g As Graphics
    ''' <summary>
    ''' Fields declared with Dim at class level are Private and belong to each instance, so two open
    ''' copies of this form keep separate values.
    ''' </summary>
    Dim companysize As Integer
    Dim productsize As Integer
    Dim mrpsize As Integer
    Dim saleratesize As Integer
    Dim billingon As Integer
    Dim image As Bitmap
    ''' <summary>
    ''' This is an Integer, so a Decimal assigned to it is rounded with VB's banker's rounding: 2.5
    ''' stores 2, 3.5 stores 4, and any fraction is lost.
    ''' </summary>
    Dim totalqty As Integer
    Dim barcodenoimg As Integer
    Dim count As Integer
    Dim opdrparty As Decimal
    Dim opcrparty As Decimal
    Dim opbalance As Decimal
    Dim dramttotal As Decimal
    Dim cramttotal As Decimal
    Dim hospitalexp As Decimal
    Dim realtimebalanceshow As Decimal
    Dim saleamt As Decimal
    Dim saleamtest As Decimal
    ''' <summary>
    ''' These fields are Integer while the neighbouring amounts are Decimal. Copying a Decimal total
    ''' such as 1234.56 into one of them stores 1235.
    ''' </summary>
    Dim balanceparty As Integer
    Dim totop As Integer
    Dim totdr As Integer
    Dim totc As Integer
    Dim totb As Integer
    Dim partymob As Integer
    ''' <summary>
    ''' String fields start as Nothing. VB's &amp; operator and = comparison treat Nothing as an
    ''' empty string, but calling an instance method on one, such as Trim(), throws until it has
    ''' been assigned.
    ''' </summary>
    Dim itemsnoonoof As String
    Dim itemnameonoff As String
    Dim itembatchnoonoof As String
    Dim printheadname As String
    Dim printheadsize As String
    Dim printheadleftright As String
    Dim printheadupdown As String
    Dim printheadonoff As String
    ''' <summary>
    ''' Each header entry from here on is held as five String fields in a fixed pattern: text,
    ''' fontsize, leftright, updown and onoff. Because sizes and offsets are text, they must be
    ''' converted before being used as numbers, and a non-numeric value fails at that conversion.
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
    ''' The item header group keeps the same five settings but is declared in reverse order.
    ''' Declaration order has no effect on how the fields behave.
    ''' </summary>
    Dim itemheaderonoff As String
    Dim itemheaderupdown As String
    Dim itemheaderleftright As String
    Dim itemheaderfontsize As String
    Dim itemheadername As String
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
    ''' Decimal fields start at 0, so a running total needs no reset before its first use. It does
    ''' need one before it is reused, or sums from an earlier pass carry over.
    ''' </summary>
    Dim roundoff As Decimal
    Dim netrnd As Decimal
    Dim netamount As Decimal
    Dim netamtfinal As Decimal
    Dim totalamtreturn As Decimal
    Dim totaltaxreturn As Decimal
    Dim totaldisreturn As Decimal
    Dim netamtreturn As Decimal
    Dim itemamt As Decimal
    Dim saleratemaster As Decimal
    Dim realtimebalanceparty As Decimal
    Dim disamtmid As Decimal
    Dim taxableamtmid As Decimal
    Dim taxamtmid As Decimal
    ''' <summary>
    ''' Decimal keeps whole-number counts exact up to 28 digits, so repeatedly adding 1 never drifts
    ''' the way a Double can at large values.
    ''' </summary>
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
    ''' <summary>
    ''' None of these fields has an initializer, so nothing depends on the order in which they are
    ''' declared or constructed.
    ''' </summary>
    Dim incusiverate As Decimal
End Class
