Partial Class salewhosaleposjms
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            If disposing Then
                For Each f As Font In New Font() {fntheadettext, fntcom, fntcompadd1, fntcompadd2, fntcompemail, fntcompwebsite, fntcompmobno, fntcompdlno, fntcompgstno, fntcompfoodno, fntitemsno, fntitemname, fntmrp, fnt, fnt1, fntindianrup, bcodefnt}
                    If f IsNot Nothing Then f.Dispose()
                Next
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim fntheadettext As New Font("VERDANA", 10, FontStyle.Bold)
    Dim fntcom As New Font("VERDANA", 10, FontStyle.Bold)
    Dim fntcompadd1 As New Font("VERDANA", 10, FontStyle.Regular)
    Dim fntcompadd2 As New Font("VERDANA", 10, FontStyle.Regular)
    Dim fntcompemail As New Font("VERDANA", 10, FontStyle.Regular)
    Dim fntcompwebsite As New Font("VERDANA", 10, FontStyle.Regular)
    Dim fntcompmobno As New Font("VERDANA", 10, FontStyle.Regular)
    Dim fntcompdlno As New Font("VERDANA", 10, FontStyle.Regular)
    Dim fntcompgstno As New Font("VERDANA", 10, FontStyle.Regular)
    Dim fntcompfoodno As New Font("VERDANA", 10, FontStyle.Regular)

    Dim fntitemsno As New Font("VERDANA", 9, FontStyle.Regular)
    Dim fntitemname As New Font("VERDANA", 9, FontStyle.Regular)
    Dim fntmrp As New Font("VERDANA", 9, FontStyle.Regular)

    Dim fnt As New Font("VERDANA", 8, FontStyle.Bold)
    Dim fnt1 As New Font("VERDANA", 8, FontStyle.Regular)

    Dim fntindianrup As New Font("Rupee Foradian", 10, FontStyle.Bold)
    Dim bcodefnt As New Font("Free 3 of 9 Extended", 30)
    Dim inc As Integer = 0

End Class
