' Fills and opens the sale entry form from this bill. It reads the next entry number, the invoice
' series and the next invoice number over the shared cnt connection, then copies the patient
' details into saleentrywho and blanks them here. The shared cmd and reader are reused for each
' query, so each reader is closed before the next command runs.
Imports System.Security.Cryptography
Imports System.Data.OleDb
Imports System.Data.SqlClient
Partial Public Class opticalbill
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' On an empty table max()+1 is NULL, so 1 is used; a max of 41 gives 42.
        cmd = New OleDbCommand("select max(entryno)+1 from saleentrywho", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                saleentrywho.txtentryno.Text = 1
            Else
                saleentrywho.txtentryno.Text = reader(0)
            End If
        End While
        reader.Close()
        cmd = New OleDbCommand("select invname from invno", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            ' With several invno rows the last one read wins; with none, the series is left
            ' unchanged.
            billformatname = reader(0)
            saleentrywho.txtseries.Text = billformatname
        End While
        reader.Close()
        cmd = New OleDbCommand("select max(invno)+1 from saleentrywho", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                saleentrywho.txtinvno.Text = 1
            Else
                saleentrywho.txtinvno.Text = reader(0)
            End If
        End While
        reader.Close()


        ' As an owned form, saleentrywho is minimized and closed along with this form.
        AddOwnedForm(saleentrywho)
        saleentrywho.Show()
        saleentrywho.txtname.Text = "CASH SALE"
        saleentrywho.txtaddress1.Text = txtpatientname.Text
        saleentrywho.txtaddress2.Text = txtaddress.Text
        saleentrywho.txtmobno.Text = txtmobileno.Text
        saleentrywho.Button2.Hide()
        txtpatientname.Text = " "
        txtaddress.Text = " "
        txtmobileno.Text = 0

    End Sub
End Class
