' Declares the controls of a Windows Forms window as WithEvents fields so handlers can attach with
' Handles clauses, along with decimal and integer accumulators that persist across those handlers.
' The constructor must run InitializeComponent before any control field is used, because until
' then every control field is Nothing. Dispose releases the designer's component container first
' and then the base form.
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports System.Net
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class groupwiseoutstanding
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any method of this class subscribe to this control's events with a Handles
    ''' clause, and Friend makes the control reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents cmbgroupname As System.Windows.Forms.ComboBox
    Friend WithEvents step1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents datetosale As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents txtopp As System.Windows.Forms.TextBox
    Friend WithEvents txtdr As System.Windows.Forms.TextBox
    Friend WithEvents txtcr As System.Windows.Forms.TextBox
    Friend WithEvents txtbal As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents CheckBox3estout As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents CheckBox1estin As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The grid columns are declared out of numeric order, with 8 between 4 and 6 and 5 after 6, so
    ''' the on-screen order comes from how the columns are added to the grid, not from the numbers
    ''' in their names.
    ''' </summary>
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Column9 is the only button column, so a click in it raises the grid's CellContentClick event
    ''' rather than starting an edit of a value.
    ''' </summary>
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents datetimepicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbshowtype As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lbloppdramt As System.Windows.Forms.Label
    Friend WithEvents lbloppcramt As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lbloppdate As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblbillingon As System.Windows.Forms.Label
    Friend WithEvents lblpanno As System.Windows.Forms.Label

    ''' <summary>
    ''' Class-level Dim fields are private and live as long as the form, so values accumulated by
    ''' one handler stay visible to the next until reset. These three are Decimal and hold
    ''' fractional amounts exactly.
    ''' </summary>
    Dim opdr, opcr, opbalance As Decimal
    ''' <summary>
    ''' These fields are Integer, so assigning a fractional Decimal to them rounds to the nearest
    ''' even integer: 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Dim cramt, dramt, balance, totop, totdr, totc, totb As Integer
    Dim partymob As Integer
    ''' <summary>
    ''' inc starts at 0 for each new instance of the form.
    ''' </summary>
    Dim inc As Integer = 0
    ''' <summary>
    ''' request stays Nothing until it is assigned.
    ''' </summary>
    Dim request As WebRequest

    ''' <summary>
    ''' Every control field above is Nothing until InitializeComponent returns, so nothing may touch
    ''' a control before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if releasing the container
        ' throws.
        Try
            ' The check skips a container that was never created. disposing is False when this
            ' runs from finalization, where other managed objects must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
