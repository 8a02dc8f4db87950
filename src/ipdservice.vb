' Declares the controls and a set of Decimal amounts held by the ipdservice Windows Forms window,
' together with its constructor and its Dispose override. The constructor calls
' InitializeComponent before anything else, so that call is where the WithEvents control fields
' get their objects; until then every one of them is Nothing. Dispose frees the components
' container only on an explicit dispose and then always hands off to the base Form. The Imports
' let SqlClient, Crystal Reports engine, imaging and System types be named without their namespace
' in this file.
Imports System.Data.SqlClient
Imports System.Object
Imports System
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Imaging

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ipdservice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must stay the first call, because any statement placed before it that
    ''' touches a control field would hit a null reference. DebuggerNonUserCode makes the debugger
    ''' step over this constructor by default, so breakpoints are needed to stop inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even when components.Dispose throws; otherwise
        ' the base Form would never release its window handle in that case.
        Try
            ' disposing is False when the call comes from finalization, and managed objects must
            ' not be touched then, so the container is released only on an explicit Dispose. The
            ' IsNot Nothing test covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This always runs last, so the base Form cleans up after the container has been
            ' released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach with Handles clauses. Assigning a new object to one
    ''' of these fields moves those handlers to the new object, and assigning Nothing detaches them.
    ''' Friend scope lets any code in the same assembly read or replace the controls.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtregno As System.Windows.Forms.TextBox
    Friend WithEvents txtperson As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtdoctorconsult As System.Windows.Forms.TextBox
    Friend WithEvents txtipdno As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtcategory As System.Windows.Forms.TextBox
    Friend WithEvents txtpayment As System.Windows.Forms.TextBox
    Friend WithEvents txtparentname As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' These combo boxes expose both Text and SelectedItem. With a DropDown style the Text can hold
    ''' typed input that matches no item, so code reading them cannot assume a selection exists.
    ''' </summary>
    Friend WithEvents cmbservicename As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmbdoctorcons As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtcharge As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtqty As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtamount As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents btndelete As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    ''' <summary>
    ''' This grid and DataGridView2, DataGridView3testwise and DataGridView4 are separate controls;
    ''' each keeps its own rows and columns.
    ''' </summary>
    Friend WithEvents DataGridView1ipd As System.Windows.Forms.DataGridView
    Friend WithEvents datetimepickerservicedt As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' cmbregno is a combo box, while txtregno is a text box, so the two can hold different values
    ''' at the same moment.
    ''' </summary>
    Friend WithEvents cmbregno As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtgender As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtbed As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtroomname As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtno is declared as a Label despite its prefix, so the user cannot type into it; only code
    ''' can change its Text.
    ''' </summary>
    Friend WithEvents txtno As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtamounttotal As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' CheckBox1 through CheckBox11 and the chk fields each raise CheckedChanged on every toggle,
    ''' including changes made from code. A handler that sets Checked can therefore call itself
    ''' again.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents DataGridView3testwise As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' These column objects belong to a grid through its Columns collection. Moving one to another
    ''' grid means removing it from the first grid.
    ''' </summary>
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents txtpay As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtdues As System.Windows.Forms.TextBox
    Friend WithEvents chkreg As System.Windows.Forms.CheckBox
    Friend WithEvents chkroom As System.Windows.Forms.CheckBox
    Friend WithEvents chksample As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents txtrecamt As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label13dis As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' txtadmitdate is a DateTimePicker, not a TextBox, so its date comes from Value. Text returns
    ''' the formatted string, which depends on the Format setting.
    ''' </summary>
    Friend WithEvents txtadmitdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtmobileno As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents cmbrednoedit As System.Windows.Forms.ComboBox
    Friend WithEvents txtayshmanopdno As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtmanualregno As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The four find text boxes are ordinary TextBox fields. Any filtering tied to them happens
    ''' only through handlers attached to their events.
    ''' </summary>
    Friend WithEvents txtmobnofind As System.Windows.Forms.TextBox
    Friend WithEvents txtpatientfind As System.Windows.Forms.TextBox
    Friend WithEvents txtmanualregnofind As System.Windows.Forms.TextBox
    Friend WithEvents txtregnofind As System.Windows.Forms.TextBox
    Friend WithEvents txtservicegroup As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtservicename As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DateTimePicker always holds a date and has no empty state, so reading Value never returns
    ''' Nothing. Without ShowCheckBox it cannot mark a date as not chosen.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents txtregmaxbillno As System.Windows.Forms.TextBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtascno As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents lbladmittime As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents cmbformatname As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox5date As System.Windows.Forms.GroupBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' LinkLabel1 raises LinkClicked for clicks on its link area, which is different from the Click
    ''' event every control has.
    ''' </summary>
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    ''' <summary>
    ''' These tax fields and the amount text boxes hold strings. Any arithmetic needs a conversion
    ''' first, and input such as an empty box or "12a" fails under Decimal.Parse; a TryParse can
    ''' reject it without throwing.
    ''' </summary>
    Friend WithEvents txttaxamt As System.Windows.Forms.TextBox
    Friend WithEvents txttaxper As System.Windows.Forms.TextBox
    Friend WithEvents txttotaltaxamt As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents cmbautoincrease As System.Windows.Forms.ComboBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkmedicinename As System.Windows.Forms.CheckBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents chkdatewiseasc As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Column10 is a button column, so its buttons raise no Click event of their own. Their clicks
    ''' reach the grid through CellContentClick, with e.ColumnIndex identifying the column.
    ''' </summary>
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkcureentdate As System.Windows.Forms.CheckBox
    Friend WithEvents cmbselectpackagename As System.Windows.Forms.ComboBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents btnreceiptupdate As System.Windows.Forms.Button

    ''' <summary>
    ''' At class level Dim means Private, so these amounts are visible only inside ipdservice. Each
    ''' starts at 0 until assigned. Decimal keeps base-10 fractions exact: 0.1D + 0.2D equals 0.3D,
    ''' whereas with Double the same sum is not equal to 0.3.
    ''' </summary>
    Dim regamt As Decimal
    Dim ipdamt As Decimal
    Dim roombookamt As Decimal
    Dim sampleamt As Decimal
    Dim recamttest As Decimal
    Dim recamtmoney As Decimal
    Dim recamtser As Decimal
    ''' <summary>
    ''' All of these values live on the form instance and persist between events until code resets
    ''' them. Any running total built with += keeps growing across repeated actions unless it is
    ''' cleared first.
    ''' </summary>
    Dim ipdreceamt As Decimal
    ''' <summary>
    ''' autoincrease is a Decimal, so assigning a string or Double to it is converted, and with
    ''' Option Strict Off a non-numeric string throws InvalidCastException at run time.
    ''' </summary>
    Dim autoincrease As Decimal
    ''' <summary>
    ''' ipdservicedateshow is declared Decimal, not Date, so it can hold only a number. Assigning a
    ''' Date to it fails to convert.
    ''' </summary>
    Dim ipdservicedateshow As Decimal
End Class
