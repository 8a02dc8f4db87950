''' <summary>
''' Purchase bill. Purchase lists, the ledger and the account lists fill it, as a new bill or an opened one.
''' It is the first commit's purchase screen, purwhosalepos, which saves into purchaseentry, purchaseentrydetail and stockentry.
''' </summary>
Public Class purchaseentry
    Inherits purwhosalepos

    ' Names its callers give to boxes of the screen it is.
    Public ReadOnly Property DataGridView1 As System.Windows.Forms.DataGridView
        Get
            Return DataGridView1sale
        End Get
    End Property
    Public ReadOnly Property txtinvnoauoto As System.Windows.Forms.TextBox
        Get
            Return txtentryno
        End Get
    End Property
    Public ReadOnly Property txtinvnoparty As System.Windows.Forms.TextBox
        Get
            Return txtinvnopur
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
    Public ReadOnly Property txtcashdisper As System.Windows.Forms.TextBox
        Get
            Return txtdisperfoot
        End Get
    End Property
    Public ReadOnly Property txtcashdisamt As System.Windows.Forms.TextBox
        Get
            Return txtdisperamtfoot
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
