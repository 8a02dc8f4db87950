''' <summary>
''' Sale return (credit note), wholesale. The credit note list fills it when a note is opened.
''' It is the first commit's sale return (credit note) screen, salewhosaleposcreditnote, which saves into creditnoteentry and creditnotedetail.
''' </summary>
Public Class creditnoteentrywho
    Inherits salewhosaleposcreditnote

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
    Public ReadOnly Property txtseriesinvnomanual As System.Windows.Forms.TextBox
        Get
            Return txtseries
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
    Public ReadOnly Property Button1save As System.Windows.Forms.Button
        Get
            Return Button4
        End Get
    End Property
    Public ReadOnly Property Button2update As System.Windows.Forms.Button
        Get
            Return Button2
        End Get
    End Property
End Class
