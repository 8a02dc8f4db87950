''' <summary>
''' Wholesale sale bill. Sale lists, ledgers and the batch list fill it, as a new bill or an opened one.
''' It is the wholesale sale screen saleentrywhopos, which saves into saleentrywho.
''' </summary>
Public Class saleentrywho
    Inherits saleentrywhopos

    ' The screen's save writes saleentrywho up to the other receipt's type; the bill lists that open a bill here read the
    ' ship-to and GSTIN columns after it into these boxes, so the save writes them from the boxes as well.
    Protected Overrides Sub savebill()
        MyBase.savebill()
        cmd = New System.Data.OleDb.OleDbCommand("update saleentrywho set shiptodetails=?,gstinself=? where entryno=? and shiptodetails is null", cnt)
        cmd.Parameters.AddWithValue("@shiptodetails", RichTextBox2shipto.Text)
        cmd.Parameters.AddWithValue("@gstinself", txtgstno.Text)
        cmd.Parameters.AddWithValue("@entryno", Val(txtentryno.Text))
        cmd.ExecuteNonQuery()
    End Sub

    ' The callers name the bill's item grid DataGridView1; on this screen it is DataGridView1itemsale.
    Public ReadOnly Property DataGridView1 As System.Windows.Forms.DataGridView
        Get
            Return DataGridView1itemsale
        End Get
    End Property
End Class
