Imports System.Data.OleDb
Partial Class groupwiseoutstanding

    Sub accountinfo()
        If DataGridView1.Rows.Count > 0 AndAlso DataGridView1.CurrentRow.Cells(1).Value <> "" Then
            Try
                lbldlno.Text = "-"
                lblgstin.Text = "-"
                lblstate.Text = "-"
                lbladd1.Text = "-"
                lbladd2.Text = "-"
                lblhqtarea.Text = "-"
                lblmobno.Text = "-"
                lblcityname.Text = "-"
                lblpincode.Text = "-"
                lblemaiid.Text = "-"
                lblpanno.Text = "-"
                lblbillingon.Text = "-"
                lbloppdate.Text = 0
                lbloppcramt.Text = 0
                If DataGridView1.CurrentRow.Cells(1).Value = "Total :" Or DataGridView1.CurrentRow.Cells(1).Value = "-" Then
                    Exit Sub
                Else
                    Dim dt As New DataSet
                    Dim adp As OleDbDataAdapter
                    Dim sql As String
                    Dim bldr As OleDbCommandBuilder
                    sql = "select dlno,gstin,statename,add1,add2,hqtname,mob1,city,pincode,emailno,panno,billingon,oppamtdate,oppdr,oppcr from accountnameentry where accname=?"
                    adp = New OleDbDataAdapter(sql, cnt)
                    adp.SelectCommand.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(1).Value & "")
                    bldr = New OleDbCommandBuilder(adp)
                    adp.Fill(dt, "accountnameentry")
                    lbldlno.Text = dt.Tables(0).Rows(0).Item(0)
                    lblgstin.Text = dt.Tables(0).Rows(0).Item(1)
                    lblstate.Text = dt.Tables(0).Rows(0).Item(2)
                    lbladd1.Text = dt.Tables(0).Rows(0).Item(3)
                    lbladd2.Text = dt.Tables(0).Rows(0).Item(4)
                    lblhqtarea.Text = dt.Tables(0).Rows(0).Item(5)
                    lblmobno.Text = dt.Tables(0).Rows(0).Item(6)
                    lblcityname.Text = dt.Tables(0).Rows(0).Item(7)
                    lblpincode.Text = dt.Tables(0).Rows(0).Item(8)
                    lblemaiid.Text = dt.Tables(0).Rows(0).Item(9)
                    lblpanno.Text = dt.Tables(0).Rows(0).Item(10)
                    lblbillingon.Text = dt.Tables(0).Rows(0).Item(11)
                    lbloppdate.Text = dt.Tables(0).Rows(0).Item(12)
                    lbloppdate.Text = dt.Tables(0).Rows(0).Item(13)
                    lbloppcramt.Text = dt.Tables(0).Rows(0).Item(14)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        DataGridView1.Select()
    End Sub

End Class
