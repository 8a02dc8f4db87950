' The dashboard's buttons and menu items, each opening the screen its caption names, as the menu
' items of the same kind open theirs.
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

    Private Sub DeletePurchaseItemDublicateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeletePurchaseItemDublicateToolStripMenuItem.Click
        Me.AddOwnedForm(errorsetupmain)
        errorsetupmain.Show()
        errorsetupmain.Button4.PerformClick()
    End Sub

    Private Sub IfBillAmtAndHsnAmtNoMatchRetailToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IfBillAmtAndHsnAmtNoMatchRetailToolStripMenuItem.Click
        Me.AddOwnedForm(errorsetupmain)
        errorsetupmain.Show()
        errorsetupmain.Button5.PerformClick()
    End Sub

    Private Sub ProductPackConvert1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProductPackConvert1ToolStripMenuItem.Click
        Me.AddOwnedForm(gsthsnproduct)
        gsthsnproduct.Show()
    End Sub

    Private Sub ProductConvtStrip0To1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProductConvtStrip0To1ToolStripMenuItem.Click
        Me.AddOwnedForm(stockpurnetrateupdate)
        stockpurnetrateupdate.Show()
    End Sub

    Private Sub VenderAccountToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VenderAccountToolStripMenuItem.Click
        Me.AddOwnedForm(ladzerentery)
        ladzerentery.Show()
        ladzerentery.cmbgroup.Text = "VENDER"
    End Sub

    Private Sub TakeJobToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TakeJobToolStripMenuItem.Click
        Me.AddOwnedForm(newjobentry)
        newjobentry.Show()
    End Sub

    Private Sub RetailBillGstAmtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RetailBillGstAmtToolStripMenuItem.Click
        Me.AddOwnedForm(saleentryretailerror)
        saleentryretailerror.Show()
    End Sub

    Private Sub AllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AllToolStripMenuItem.Click
        Me.AddOwnedForm(veryficitionaccountandstock)
        veryficitionaccountandstock.Show()
    End Sub

    Private Sub UpdateDeleteToolStripMenuItem12_Click(sender As Object, e As EventArgs) Handles UpdateDeleteToolStripMenuItem12.Click
        Me.AddOwnedForm(salereport)
        salereport.Show()
    End Sub

    Private Sub UpdateToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles UpdateToolStripMenuItem6.Click
        Me.AddOwnedForm(salereportwholsale)
        salereportwholsale.Show()
    End Sub

    Private Sub OpeningStockImportByExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpeningStockImportByExcelToolStripMenuItem.Click
        Me.AddOwnedForm(stockimportfrompur)
        stockimportfrompur.Show()
        stockimportfrompur.ComboBox1.Text = "STOCKIN_OPP"
    End Sub

    Private Sub PurBillImportStockoutTransferToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurBillImportStockoutTransferToolStripMenuItem.Click
        Me.AddOwnedForm(stockimportfrompur)
        stockimportfrompur.Show()
        stockimportfrompur.ComboBox1.Text = "EVLAZO_2_EVLAZO STOCKOUT_2_PURBILL_IMPORT"
    End Sub
End Class
