''' <summary>
''' Wholesale sale bill. Sale lists, ledgers and the batch list fill it, as a new bill or an opened one.
''' It is the first commit's wholesale sale screen, saleentrywhopos, which saves into saleentrywho.
''' </summary>
Public Class saleentrywho
    Inherits saleentrywhopos

    ' The callers name the bill's item grid DataGridView1; on this screen it is DataGridView1itemsale.
    Public ReadOnly Property DataGridView1 As System.Windows.Forms.DataGridView
        Get
            Return DataGridView1itemsale
        End Get
    End Property
End Class
