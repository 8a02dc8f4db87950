Option Explicit On
Imports System
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing

Partial Public Class salewhosalepos
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    ''' <summary>
    ''' Sizes are in points: 10 for the shop header and details, 9 for item lines and prices, 8 for
    ''' the rest.
    ''' </summary>
    Private fntheadettext As System.Drawing.Font = New System.Drawing.Font("VERDANA", 10, FontStyle.Bold)
    Private fntcom As System.Drawing.Font = New System.Drawing.Font("VERDANA", 10, FontStyle.Bold)
    Private fntcompadd1 As System.Drawing.Font = New System.Drawing.Font("VERDANA", 10, FontStyle.Regular)
    Private fntcompadd2 As System.Drawing.Font = New System.Drawing.Font("VERDANA", 10, FontStyle.Regular)
    Private fntcompemail As System.Drawing.Font = New System.Drawing.Font("VERDANA", 10, FontStyle.Regular)
    Private fntcompwebsite As System.Drawing.Font = New System.Drawing.Font("VERDANA", 10, FontStyle.Regular)
    Private fntcompmobno As System.Drawing.Font = New System.Drawing.Font("VERDANA", 10, FontStyle.Regular)
    Private fntcompdlno As System.Drawing.Font = New System.Drawing.Font("VERDANA", 10, FontStyle.Regular)
    Private fntcompgstno As System.Drawing.Font = New System.Drawing.Font("VERDANA", 10, FontStyle.Regular)
    Private fntcompfoodno As System.Drawing.Font = New System.Drawing.Font("VERDANA", 10, FontStyle.Regular)
    Private fntitemsno As System.Drawing.Font = New System.Drawing.Font("VERDANA", 9, FontStyle.Regular)
    Private fntitemname As System.Drawing.Font = New System.Drawing.Font("VERDANA", 9, FontStyle.Regular)

    Private fntmrp As System.Drawing.Font = New System.Drawing.Font("VERDANA", 9, FontStyle.Regular)
    Private fnt As System.Drawing.Font = New System.Drawing.Font("VERDANA", 8, FontStyle.Bold)
    Private fnt1 As System.Drawing.Font = New System.Drawing.Font("VERDANA", 8, FontStyle.Regular)
    ''' <summary>
    ''' If this font is not installed, the Font constructor substitutes a default font without
    ''' raising an error, so the rupee symbol prints as a different glyph.
    ''' </summary>
    Private fntindianrup As System.Drawing.Font = New System.Drawing.Font("Rupee Foradian", 10, FontStyle.Bold)
    ''' <summary>
    ''' No style is given, so Regular is used; if the font is missing, the same substitution prints
    ''' plain text instead of bars.
    ''' </summary>
    Private bcodefnt As System.Drawing.Font = New System.Drawing.Font("Free 3 of 9 Extended", 30)
    Dim inc As Integer = 0

    Public Sub New()
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, so managed components
            ' must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is released even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
