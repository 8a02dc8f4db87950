' Declares the designer half of a Windows Forms window and the number fields shared across the
' form. The constructor builds the controls through InitializeComponent, and Dispose releases the
' designer's component container. The WithEvents fields give the rest of the class handler-ready
' references to labels, date pickers, buttons, a company combo box and several DataGridViews with
' their text columns. The Decimal fields at the end hold quantity and amount figures for the whole
' form instance, so any method of the class can read or change them. The OleDb import lets code in
' this file name the OLE DB data classes without qualification.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class stockstatmentmain2023
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, since every WithEvents field
    ''' stays Nothing until it assigns them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing a component throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone. The Nothing check covers a form whose designer created no container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base class releases the window handle and the child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the class attach to whatever control is assigned to these
    ''' fields.
    ''' </summary>
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblsalt As System.Windows.Forms.Label
    Friend WithEvents lblgstper As System.Windows.Forms.Label
    Friend WithEvents lblhsncode As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button5 As System.Windows.Forms.Button
    ''' <summary>
    ''' Label32 is typed as a TextBox despite its name, so code must treat it as an editable box.
    ''' </summary>
    Friend WithEvents Label32 As System.Windows.Forms.TextBox
    Friend WithEvents cmbcompanyname As System.Windows.Forms.ComboBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2companylist As System.Windows.Forms.DataGridView
    Friend WithEvents txtcomapnyfind As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView3selectedcom As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView3selecteditemlist As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView2itemlist As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "DECLARATION"
    ''' <summary>
    ''' Decimal fields start at 0D and keep their values between method calls for the life of the
    ''' form. A second calculation therefore sees what the first left unless it resets them.
    ''' </summary>
    Dim oppqty, oppinqty, oppinfree, oppsaleqty, oppsalefree, cnqty, estinopp, oppsaleretail, oppestsaleqty, oppqtybrk, pack2item, cnamtcurrent As Decimal
    ''' <summary>
    ''' Decimal holds base-10 fractions exactly, so 0.1D + 0.2D gives exactly 0.3D, which matters
    ''' when amounts are summed.
    ''' </summary>
    Dim oppvalue, oppinvalue, oppcnvalue, oppsalevalue, oppestinvalue, oppestsalevalue, oppsaleretialvalue, oppvaluebrk As Decimal

    Dim currentpurqty, currentpurestqty, currentcnqty, currentcnsaleqty, currentcnestsaleqty, currentcnwhosaleqty As Decimal

    ''' <summary>
    ''' These amount fields share the inamt prefix and sit apart from the quantity fields above.
    ''' </summary>
    Dim inamtpur, inamtestin, inamtcnr, inamtcnw, inamtcnwho As Decimal

    ''' <summary>
    ''' The quantity fields carry the outqty prefix.
    ''' </summary>
    Dim outqtysale, outqtyestout, outqtydn, outqtybrk, outqtywhosale As Decimal

    ''' <summary>
    ''' The amount fields carry the outamt prefix.
    ''' </summary>
    Dim outamtsale, outamtestout, outamtwholsale, outamtdn, outamtbrk As Decimal
#End Region
End Class
