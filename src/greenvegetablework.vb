' Main window of the vegetable trading module, acting as a launcher that opens the program's
' entry, update and report forms. Each handler makes the target form owned by this window with
' AddOwnedForm, shows it, and then sets labels, hides buttons or binds grids to put it in a mode.
' Most targets are VB default form instances, so one window per form is shared by every menu item
' and button that opens it, and settings from an earlier launch stay while that window remains
' open. Two handlers build a new form instead and fill its grid from the shared DataSet ds.
Partial Public Class greenvegetablework
    Inherits System.Windows.Forms.Form

    Private Sub EntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryToolStripMenuItem.Click
        ' Owned forms stay in front of this window and are minimized and closed along with it; the
        ' caption is changed only after Show, so the Load handler has already run.
        AddOwnedForm(productnameentry)
        productnameentry.Show()
        productnameentry.Label3.Text = "Hindi Name:"

    End Sub
    Private Sub PartyNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartyNameToolStripMenuItem.Click
        ' Party, company and bank all open the same ledger entry form and differ only in the group
        ' placed in cmbgroup, which pre-selects the kind of account being created.
        AddOwnedForm(ladzerentery)
        ladzerentery.Show()
        ' Button2 and Button3 are hidden for plain entry; the update screen is a separate form
        ' opened from UpdateDeleteToolStripMenuItem.
        ladzerentery.Button2.Hide()
        ladzerentery.Button3.Hide()
        ladzerentery.cmbgroup.Text = "CUSTOMER"
    End Sub

    Private Sub CompanyNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompanyNameToolStripMenuItem.Click
        AddOwnedForm(ladzerentery)
        ladzerentery.Show()
        ladzerentery.Button2.Hide()
        ladzerentery.Button3.Hide()

        ladzerentery.cmbgroup.Text = "COMPANY-SUNDRY CRE"

    End Sub

    Private Sub BankNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BankNameToolStripMenuItem.Click
        AddOwnedForm(ladzerentery)
        ladzerentery.Show()
        ladzerentery.Button2.Hide()
        ladzerentery.Button3.Hide()
        ladzerentery.cmbgroup.Text = "BANK"

    End Sub

    ''' <summary>
    ''' Unlike the three handlers above, this one neither hides the buttons nor sets a group, so an
    ''' already open ledger window keeps whatever a previous launch left in it.
    ''' </summary>
    Private Sub OtherNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtherNameToolStripMenuItem.Click
        AddOwnedForm(ladzerentery)
        ladzerentery.Show()

    End Sub

    Private Sub EntryToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub PurchaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseToolStripMenuItem.Click
        ' The delete button and Button4 are hidden after showing, so the purchase form opens in
        ' new-entry mode; btndel_Click repeats this exact sequence.
        AddOwnedForm(purchasevegetable)
        purchasevegetable.Show()

        purchasevegetable.btndel.Hide()
        purchasevegetable.Button4.Hide()

    End Sub

    Private Sub InvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceToolStripMenuItem.Click

    End Sub

    Private Sub LedgerAccountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerAccountToolStripMenuItem.Click

    End Sub

    Private Sub AllLedgerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllLedgerToolStripMenuItem.Click

    End Sub

    Private Sub MiniStatmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiniStatmentToolStripMenuItem.Click
        AddOwnedForm(dailyreport)
        dailyreport.Show()
    End Sub

    Private Sub EntryToolStripMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryToolStripMenuItem1.Click
        ' The same payment form serves receipts and vouchers, told apart only by cmbentrytype and
        ' the heading in Label6. Both are set before Show, so the form's Load handler, which runs
        ' on the first Show, already sees the chosen type.
        paymentreceipt.cmbentrytype.Text = "RECEIPT"
        paymentreceipt.Label6.Text = "Payment Receipt"
        AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()
    End Sub

    Private Sub UpdateToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem1.Click
        ' Receipts and vouchers share one update form, and neither menu item tells it which entry
        ' type to use.
        AddOwnedForm(paymentupdate)
        paymentupdate.Show()
    End Sub

    Private Sub EntryToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryToolStripMenuItem2.Click
        paymentreceipt.cmbentrytype.Text = "VOUCHER"
        paymentreceipt.Label6.Text = "Payment Voucher"
        AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()

    End Sub

    Private Sub UpdateToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem2.Click
        AddOwnedForm(paymentupdate)
        paymentupdate.Show()

    End Sub

    Private Sub PurchaseUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseUpdateToolStripMenuItem.Click
        AddOwnedForm(purupdatevegetable)
        purupdatevegetable.Show()

    End Sub

    Private Sub SaleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaleToolStripMenuItem.Click
        ' Sale entry is opened in new-entry mode by hiding btndel and Button4, the same steps that
        ' Button1_Click uses.
        AddOwnedForm(salevegetable)
        salevegetable.Show()
        salevegetable.btndel.Hide()
        salevegetable.Button4.Hide()

    End Sub

    Private Sub StockRefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockRefreshToolStripMenuItem.Click
        ' A new instance is built here rather than the default one, so each click opens a separate
        ' window. Its grid is bound straight to the productlistshow table already held in ds, with
        ' no reload.
        Dim stockrefresh As New veryficitionaccountandstock
        AddOwnedForm(stockrefresh)
        stockrefresh.Show()
        stockrefresh.DataGridView1casestock.DataSource = ds.Tables("productlistshow")
        ' Widening column 0 assumes the table is already in ds and has at least one column when
        ' the grid is bound.
        stockrefresh.DataGridView1casestock.Columns(0).Width = 400
    End Sub

    Private Sub SaleUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaleUpdateToolStripMenuItem.Click
        AddOwnedForm(saleupdatevegetable)
        saleupdatevegetable.Show()

    End Sub

    ''' <summary>
    ''' This toolbar button repeats the purchase menu item, so both give the same mode on the shared
    ''' purchase window.
    ''' </summary>
    Private Sub btndel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndel.Click
        AddOwnedForm(purchasevegetable)
        purchasevegetable.Show()
        purchasevegetable.btndel.Hide()
        purchasevegetable.Button4.Hide()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        AddOwnedForm(salevegetable)
        salevegetable.Show()

        salevegetable.btndel.Hide()
        salevegetable.Button4.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' This button and BijakBillToolStripMenuItem open the same default bijak entry window.
        AddOwnedForm(bijakentry)
        bijakentry.Show()

    End Sub

    Private Sub AreaNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreaNameToolStripMenuItem.Click
        AddOwnedForm(Hqt)
        Hqt.Show()
    End Sub

    Private Sub UpdateDeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateDeleteToolStripMenuItem.Click
        AddOwnedForm(ladzerenteryupdate)
        ladzerenteryupdate.Show()
    End Sub

    Private Sub SaleReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaleReportToolStripMenuItem.Click
        AddOwnedForm(purandsaleitemwise)
        purandsaleitemwise.Show()
    End Sub
    Private Sub PurchaseToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseToolStripMenuItem1.Click
        AddOwnedForm(purchasebillerror)
        purchasebillerror.Show()
    End Sub
    Private Sub StockStatemtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockStatemtToolStripMenuItem.Click
        AddOwnedForm(stockstatmentveg)
        stockstatmentveg.Show()
    End Sub

    Private Sub SettingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingToolStripMenuItem.Click

    End Sub

    Private Sub SaleReportToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaleReportToolStripMenuItem1.Click
        AddOwnedForm(salereportitemwiseveg)
        salereportitemwiseveg.Show()
    End Sub

    Private Sub DayBookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DayBookToolStripMenuItem.Click
        AddOwnedForm(daybookreportwindow)
        daybookreportwindow.Show()

    End Sub

    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        ' Another fresh instance, bound to the stockentry table of ds. The first cell of row 0 is
        ' made current and the grid is given focus, so the user can start moving through products
        ' straight away; this needs at least one row in the table.
        Dim ob2 As New stockreportshort
        AddOwnedForm(ob2)
        ob2.Show()

        ob2.DataGridView1productlist.DataSource = ds.Tables("stockentry")
        ob2.DataGridView1productlist.Columns(0).Width = 300
        ob2.DataGridView1productlist.CurrentCell = ob2.DataGridView1productlist.Rows(0).Cells(0)
        ob2.DataGridView1productlist.Select()
    End Sub

    Private Sub EntryToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryToolStripMenuItem3.Click
        ' Entry and update open the same opening-stock window. Only the update path hides Button7,
        ' and because the window is shared, Button7 stays hidden if entry is chosen later while
        ' that window is still open.
        AddOwnedForm(openingstockentry)
        openingstockentry.Show()
    End Sub

    Private Sub UpdateToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem3.Click
        AddOwnedForm(openingstockentry)
        openingstockentry.Show()
        openingstockentry.Button7.Hide()
    End Sub

    Private Sub BijakBillToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BijakBillToolStripMenuItem.Click
        AddOwnedForm(bijakentry)
        bijakentry.Show()

    End Sub

    Private Sub BijakEditToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BijakEditToolStripMenuItem.Click
        AddOwnedForm(bijakupdatevegetable)
        bijakupdatevegetable.Show()
    End Sub

    Private Sub CarryNameUnitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CarryNameUnitToolStripMenuItem.Click
        ' Carry name and unit setup goes through its own form, opened without any mode settings.
        AddOwnedForm(unitnameveg)
        unitnameveg.Show()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' This button and QuatationBillToolStripMenuItem both open the shared quotation window
        ' with no further setup.
        AddOwnedForm(quatationvegetable)
        quatationvegetable.Show()

    End Sub

    Private Sub QuatationBillToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuatationBillToolStripMenuItem.Click
        AddOwnedForm(quatationvegetable)
        quatationvegetable.Show()

    End Sub

    Private Sub QuatationBillEditToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuatationBillEditToolStripMenuItem.Click
        AddOwnedForm(quaupdatevegetable)
        quaupdatevegetable.Show()
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        ' Journal entry and EditDeleteToolStripMenuItem use separate forms, journalreceipt for new
        ' entries and journalupdate for changes.
        AddOwnedForm(journalreceipt)
        journalreceipt.Show()

    End Sub

    Private Sub AccountNameWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccountNameWiseToolStripMenuItem.Click
        ' Account-wise ledger and group-wise outstanding each open their own report form with no
        ' parameters, so any filtering is left to those forms.
        AddOwnedForm(ladgeraccountvegetable)
        ladgeraccountvegetable.Show()
    End Sub

    Private Sub GroupWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupWiseToolStripMenuItem.Click
        AddOwnedForm(groupwiseoutstanding)
        groupwiseoutstanding.Show()

    End Sub

    Private Sub EditDeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditDeleteToolStripMenuItem.Click
        AddOwnedForm(journalupdate)
        journalupdate.Show()

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' The login form is closed first, then this window; closing this window also closes every
        ' form it owns through AddOwnedForm.
        login.Close()
        Me.Close()

    End Sub
End Class
