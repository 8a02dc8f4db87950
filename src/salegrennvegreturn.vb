' Holds the designer half of a Windows Forms form. The constructor runs InitializeComponent, and
' Dispose releases the designer's component container before the base form cleans up. Friend
' WithEvents fields hold the form's text boxes, combo boxes, check boxes and grid columns, so
' Handles clauses in the class can bind to their events. Three Decimal fields hold per-form stock
' figures that start at zero.
Imports System.Data.OleDb
Imports System.Math
Imports Microsoft.Office.Interop
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class salegrennvegreturn
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent is the constructor's only step, so any setup it does happens before the
    ''' new form is returned to its caller.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even when components.Dispose throws, so the form's
        ' own resources are still released.
        Try
            ' When disposing is False (a finalizer call), managed components are not touched. The
            ' Nothing check covers a form whose designer never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets a Handles clause attach to each control. Friend access lets code in the same
    ''' assembly reach these controls directly.
    ''' </summary>
    Friend WithEvents txtnetamtformula As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents cmbfare As System.Windows.Forms.ComboBox
    Friend WithEvents cmbcarring As System.Windows.Forms.ComboBox
    Friend WithEvents chkcarring As System.Windows.Forms.CheckBox
    Friend WithEvents chkfare As System.Windows.Forms.CheckBox
    Friend WithEvents chkzerostock As System.Windows.Forms.CheckBox
    Friend WithEvents txtlessamt As System.Windows.Forms.TextBox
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
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtnameedit As System.Windows.Forms.TextBox

    ''' <summary>
    ''' These fields belong to each form instance and start at 0D. Separate open forms never share
    ''' their values.
    ''' </summary>
    Dim instock As Decimal
    Dim outstock As Decimal
    Dim totstock As Decimal
End Class
