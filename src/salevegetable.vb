' The designer-maintained part of the salevegetable form, declaring its constructor, its disposal
' logic and the control fields it exposes. The constructor only calls InitializeComponent. Dispose
' releases the components container before handing off to the base form's disposal. The Friend
' WithEvents fields and three private stock totals make up the form's shared state.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class salevegetable
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any extra setup added to this constructor belongs after the InitializeComponent call, so it
    ''' runs only once that call has finished.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base class Dispose run even if disposing the components
        ' container throws.
        Try
            ' The container is released only on an explicit Dispose call (disposing is True) and
            ' only when it was created, since components can be Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base form releases its own resources last, after the owned components are gone.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the form's code attach to these controls, and Friend
    ''' makes them reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents txtselffrieght As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtsupplierfrieght As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtnetamtformula As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents cmbfare As System.Windows.Forms.ComboBox
    Friend WithEvents cmbcarring As System.Windows.Forms.ComboBox
    Friend WithEvents chkcarring As System.Windows.Forms.CheckBox
    Friend WithEvents chkfare As System.Windows.Forms.CheckBox
    Friend WithEvents chkzerostock As System.Windows.Forms.CheckBox
    Friend WithEvents txtlessamt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These fields only hold column references, and declaring them does not add them to any grid.
    ''' </summary>
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents txtnameeditchange As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Declared with Dim at class level, these are private to the form and start at zero for each
    ''' new instance.
    ''' </summary>
    Dim instock, outstock, totstock As Decimal
End Class
