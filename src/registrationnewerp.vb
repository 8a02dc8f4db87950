' Declares the designer-side part of a Windows Forms class: text box and label controls, plus
' drawing, counter, date, amount and web-request fields that the class's other partial code can
' share. It also releases designer-managed components when the form is disposed.
Imports System.Net
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class registrationnewerp
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtdisper As System.Windows.Forms.TextBox
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents txtduesamt As System.Windows.Forms.TextBox
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents txtdiscountamt As System.Windows.Forms.TextBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label

    Private g As Graphics
    ''' <summary>
    ''' Both fonts are created for each form instance; if a named font family is not installed, GDI+
    ''' substitutes a default family instead of throwing.
    ''' </summary>
    Dim fnt As New Font("VERDANA", 8, FontStyle.Bold)
    Dim bcodefnt As New Font("Free 3 of 9 Extended", 30)
    Dim image As Bitmap
    Private totalqty As Integer
    Private maxdate As String
    Private doctorqlf As String
    Private doctortype As String
    Private pathname As String
    Private count As Integer
    Private moneyrec As Decimal
    Private opdwithregprint As Decimal
    Private locksaledate As Decimal

    Private request As WebRequest
    Private request1 As WebRequest
    Public cam As Integer

    ''' <summary>
    ''' In VB the field initializers above run before this body, so the fonts already exist when the
    ''' designer setup is called.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The components container is released only for explicit disposal, not for finalizer
            ' calls where disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Running the base disposal in Finally ensures the form's own resources are released
            ' even if disposing a component throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
