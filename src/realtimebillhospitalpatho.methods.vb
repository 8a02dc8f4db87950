Partial Class realtimebillhospitalpatho

    Sub openallbilldatagride()
        If Me.lblbillopentype.Text = "BEDALLOW" Then
            Call roombookingfinalbillopen()
            Roombooking.Enabled = True
        End If
        If Me.lblbillopentype.Text = "OPDBILL" Then
            opdbillentry.cmbentryno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
            opdbillentry.Enabled = True
            opdbillentry.cmbentryno.Select()
        End If
        If Me.lblbillopentype.Text = "SAMPLE" Then
            Call saleretailestimatefinalbill()
        End If
        If Me.lblbillopentype.Text = "PATHORECEIPT" Then
            Call pathoreceiptfinalbill()
            receiptentrypathoerp.Enabled = True
        End If
        If Me.lblbillopentype.Text = "PUREST" Then
            Call purestimatefinalbill()
            purchaseentryestimate.Enabled = True
        End If
        If Me.lblbillopentype.Text = "DN" Then
            Call dnbillfinalbill()
            debitnoteentry.Enabled = True
        End If
    End Sub

End Class
