''' <summary>
''' Wholesale estimate sale bill. The estimate lists and the batch list fill it, as a new bill or an opened one.
''' It is the estimate screen estimateoutwhosalepos, which saves into saleentrywhoest and salewholsaleestmatedetail.
''' </summary>
Public Class saleentrywhoest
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
End Class
