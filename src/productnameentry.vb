' A Windows Forms window whose fields hold the controls and two numeric values used for entering a
' product. The constructor builds the controls through InitializeComponent, and the Dispose
' override releases the component container before handing disposal to the base form. Because
' every control field is declared WithEvents, any handler written with a Handles clause on one of
' these names is attached when the control is assigned to the field.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class productnameentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent runs first because every control field stays Nothing until a control is
    ''' assigned to it, so any code that touches a control must run after this call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base form's Dispose run even when disposing the component
        ' container throws an exception, so the window's own resources are still released.
        Try
            ' Managed components are released only on an explicit Dispose call, where disposing is
            ' True. On the finalizer path, disposing is False and other managed objects must not
            ' be touched. The IsNot Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing the same disposing flag lets the base Form apply the same explicit or
            ' finalizer distinction to its own handle and child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, assigning a new control to this field detaches Handles-bound event handlers
    ''' from the old control and attaches them to the new one, and setting the field to Nothing
    ''' detaches them entirely.
    ''' </summary>
    Friend WithEvents cmbgroup As System.Windows.Forms.ComboBox
    Friend WithEvents txtserialno As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbunit As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtmfg As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtpack1 As System.Windows.Forms.TextBox
    Friend WithEvents txtpack2loose As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txthsncode As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbpurtax As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbsaletax As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' The field is named cnbdose, not cmbdose, so code that refers to this combo box must use that
    ''' spelling.
    ''' </summary>
    Friend WithEvents cnbdose As System.Windows.Forms.ComboBox
    Friend WithEvents cmbtime As System.Windows.Forms.ComboBox
    Friend WithEvents cmbdays As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1showitem As System.Windows.Forms.DataGridView
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite its cmb prefix, this field is a TextBox and not a ComboBox, so it has no Items list
    ''' or SelectedIndex. The product name is read from its Text property.
    ''' </summary>
    Friend WithEvents cmbproductname As System.Windows.Forms.TextBox
    Friend WithEvents lblconvtpackretail As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite its name, this field is a MaskedTextBox and not a DateTimePicker, so its value comes
    ''' back as text shaped by its mask rather than as a Date and must be parsed before any date
    ''' use.
    ''' </summary>
    Friend WithEvents DateTimePicker1exp As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DataGridView1opening As System.Windows.Forms.DataGridView
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtloose As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents cmbqtycaseon As System.Windows.Forms.ComboBox
    Friend WithEvents lblproductutentrytype As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents lblshowtype As System.Windows.Forms.Label
    Friend WithEvents lblopeninglock As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents cmbcopy As System.Windows.Forms.ComboBox
    Friend WithEvents chkpack1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Despite its cmb prefix, this field is a RichTextBox, so its content is read through Text or
    ''' Rtf rather than through a selected item.
    ''' </summary>
    Friend WithEvents cmbmedicine As System.Windows.Forms.RichTextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents cmbmedicinework2 As System.Windows.Forms.ComboBox
    Friend WithEvents chkmfgcal As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents txtpacking As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents txtfullpktsalerate As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents txtper As System.Windows.Forms.TextBox
    Friend WithEvents cmbitemmore As System.Windows.Forms.ComboBox
    Friend WithEvents Label58 As System.Windows.Forms.Label

    ''' <summary>
    ''' A class-level Dim is Private to this form, and a Decimal field starts at 0 until code
    ''' assigns it. Any reader therefore sees 0 rather than Nothing when no value has been set.
    ''' </summary>
    Dim accountidno As Decimal
    ''' <summary>
    ''' Like accountidno, this value is private to the form and holds 0 until it is assigned.
    ''' </summary>
    Dim softwaretyperetail As Decimal
End Class
