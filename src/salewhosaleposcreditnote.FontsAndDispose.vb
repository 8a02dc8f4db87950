' Form class that holds the fonts used to print the credit note, builds its designer controls in
' the constructor and releases its component container on dispose. The font fields are created
' with each instance, before the constructor body runs, and Dispose here touches only the
' component container.
Partial Public Class salewhosaleposcreditnote
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    'Print fonts
    Private fntheadettext As New Font("VERDANA", 10, FontStyle.Bold)
    Private fntcom As New Font("VERDANA", 10, FontStyle.Bold)
    Private fntcompadd1 As New Font("VERDANA", 10, FontStyle.Regular)
    Private fntcompadd2 As New Font("VERDANA", 10, FontStyle.Regular)
    Private fntcompemail As New Font("VERDANA", 10, FontStyle.Regular)
    Private fntcompwebsite As New Font("VERDANA", 10, FontStyle.Regular)
    Private fntcompmobno As New Font("VERDANA", 10, FontStyle.Regular)
    Private fntcompdlno As New Font("VERDANA", 10, FontStyle.Regular)
    Private fntcompgstno As New Font("VERDANA", 10, FontStyle.Regular)
    Private fntcompfoodno As New Font("VERDANA", 10, FontStyle.Regular)
    ''' <summary>
    ''' Item rows print at 9 points, one size below the 10-point header lines.
    ''' </summary>
    Private fntitemsno As New Font("VERDANA", 9, FontStyle.Regular)
    Private fntitemname As New Font("VERDANA", 9, FontStyle.Regular)
    Private fntmrp As New Font("VERDANA", 9, FontStyle.Regular)
    Private fnt As New Font("VERDANA", 8, FontStyle.Bold)
    Private fnt1 As New Font("VERDANA", 8, FontStyle.Regular)
    ''' <summary>
    ''' If the named family is not installed, the Font constructor substitutes a default family
    ''' instead of failing, so rupee symbols would print in that default family.
    ''' </summary>
    Private fntindianrup As New Font("Rupee Foradian", 10, FontStyle.Bold)
    Private bcodefnt As New Font("Free 3 of 9 Extended", 30)

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, so managed components are
            ' not touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because this call sits in Finally, the base form is still released when
            ' components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
