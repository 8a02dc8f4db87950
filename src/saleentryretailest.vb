''' <summary>
''' Retail estimate sale bill. Sale reports fill it when a bill is opened.
''' It is the estimate screen estimateoutwhosalepos, which saves into saleentrywhoest and salewholsaleestmatedetail.
''' </summary>
Public Class saleentryretailest
    Inherits estimateoutwhosalepos

    ' Names its callers give to boxes of the screen it is.
    Public ReadOnly Property DataGridView1 As System.Windows.Forms.DataGridView
        Get
            Return DataGridView1sale
        End Get
    End Property
    Public ReadOnly Property txtmobno As System.Windows.Forms.TextBox
        Get
            Return txtmobileno
        End Get
    End Property
    Public ReadOnly Property DATETIMEPIKERreg As System.Windows.Forms.DateTimePicker
        Get
            Return DateTimePicker3entry
        End Get
    End Property
    Public ReadOnly Property txtamt As System.Windows.Forms.TextBox
        Get
            Return txtamountfooter
        End Get
    End Property
    Public ReadOnly Property txtdis As System.Windows.Forms.TextBox
        Get
            Return txtdisfooter
        End Get
    End Property
    Public ReadOnly Property txttax As System.Windows.Forms.TextBox
        Get
            Return txttaxamtfooter
        End Get
    End Property
    Public ReadOnly Property txtadj As System.Windows.Forms.TextBox
        Get
            Return txtaddless
        End Get
    End Property
    Public ReadOnly Property cmbinvmode As System.Windows.Forms.ComboBox
        Get
            Return cmbbilltype
        End Get
    End Property
    Public Shadows ReadOnly Property Button1 As System.Windows.Forms.Button
        Get
            Return btnsave
        End Get
    End Property
    Public ReadOnly Property Button2 As System.Windows.Forms.Button
        Get
            Return btnupdate
        End Get
    End Property
End Class
