''' <summary>
''' Purchase order: the order list opens an order in it.
''' It is the purchase estimate screen, purchaseentryestimate, saving into purchaseentryorder and purchaseentrydetailorder, with no stock effect.
''' </summary>
Public Class purchaseentryorder
    Inherits purchaseentryestimate

    Public Sub New()
        InitializeComponent()
        headtable = "purchaseentryorder"
        detailtable = "purchaseentrydetailorder"
        stockin = False
    End Sub

    ' Names its callers give to boxes of the screen it is.
    Public ReadOnly Property Button1 As System.Windows.Forms.Button
        Get
            Return Button1save
        End Get
    End Property
    Public ReadOnly Property Button2 As System.Windows.Forms.Button
        Get
            Return Button2update
        End Get
    End Property
    Public ReadOnly Property ComboBox1 As System.Windows.Forms.ComboBox
        Get
            Return cmbinvmode
        End Get
    End Property
End Class
