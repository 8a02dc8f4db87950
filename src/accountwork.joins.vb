' The dashboard's buttons and menu items that had no handler, each joined to the screen its caption
' names, as the menu items of the same kind open theirs.
Partial Public Class accountwork

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.AddOwnedForm(ladzerentery)
        ladzerentery.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.AddOwnedForm(productnameentry)
        productnameentry.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.AddOwnedForm(purchaseentryestimate)
        purchaseentryestimate.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.AddOwnedForm(saleentryretailest)
        saleentryretailest.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.AddOwnedForm(stockvaluebatchwise)
        stockvaluebatchwise.Show()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Me.AddOwnedForm(stockstatment)
        stockstatment.Show()
    End Sub

    Private Sub btndailyreport_Click(sender As Object, e As EventArgs) Handles btndailyreport.Click
        Me.AddOwnedForm(dailycollection)
        dailycollection.Show()
    End Sub
    Private Sub SaleReportBillWiseAndUpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaleReportBillWiseAndUpdateToolStripMenuItem.Click
        Me.AddOwnedForm(salereport)
        salereport.Show()
    End Sub

    Private Sub PurchaseReportBillWiseAndUpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseReportBillWiseAndUpdateToolStripMenuItem.Click
        Me.AddOwnedForm(purreport)
        purreport.Show()
    End Sub

    Private Sub ItemGroupWiseSummaryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItemGroupWiseSummaryToolStripMenuItem.Click
        Me.AddOwnedForm(groupwisereport)
        groupwisereport.Show()
    End Sub


    Private Sub CollectionHeadQuaterWiseSummaryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CollectionHeadQuaterWiseSummaryToolStripMenuItem.Click
        Me.AddOwnedForm(hqtbillwisecollection)
        hqtbillwisecollection.Show()
    End Sub

    Private Sub HqtAccountToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HqtAccountToolStripMenuItem.Click
        Me.AddOwnedForm(HQT)
        HQT.Show()
    End Sub

    Private Sub AreaWiseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AreaWiseToolStripMenuItem.Click
        Me.AddOwnedForm(groupwiseoutstanding)
        groupwiseoutstanding.Show()
    End Sub

    Private Sub UpdateToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles UpdateToolStripMenuItem5.Click
        Me.AddOwnedForm(estimateoutpointofsaleupdate)
        estimateoutpointofsaleupdate.Show()
    End Sub

    Private Sub NewToolStripMenuItem17_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem17.Click, UpdateToolStripMenuItem8.Click
        Me.AddOwnedForm(salebillprint)
        salebillprint.Show()
    End Sub

    Private Sub PurchaseStockToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseStockToolStripMenuItem.Click
        Me.AddOwnedForm(stockimportfrompur)
        stockimportfrompur.Show()
    End Sub
End Class
