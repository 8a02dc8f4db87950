Imports System.Data.OleDb
''' <summary>
''' The property-deal dashboard (accountwork opens it for software type "P"): the company's name and address in Label1-3,
''' which the property bills and the receipt report print at their head, and a button for each of its screens.
''' </summary>
Public Class propertiesdeal

    Private Sub propertiesdeal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmd = New OleDbCommand("select companyname,address1,address2 from companyinfo", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Label1.Text = reader(0) & ""
                Label2.Text = reader(1) & ""
                Label3.Text = reader(2) & ""
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.AddOwnedForm(saleproperties)
        saleproperties.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.AddOwnedForm(PurchaseEntryProperties)
        PurchaseEntryProperties.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.AddOwnedForm(sidewiseprofitreport)
        sidewiseprofitreport.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.AddOwnedForm(receiptpropertiesreport)
        receiptpropertiesreport.Show()
    End Sub
End Class
