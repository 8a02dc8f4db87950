' Routes the main window's menu items, buttons and link labels to the program's other forms, and
' runs a few maintenance updates directly against the database through the connection cnt. Most
' handlers make the target form owned by this window and then show it. A few first prepare that
' form, for example by filling in the next entry or invoice number from a max-plus-one query, or
' by choosing which entry type a shared payment form works in. Several handlers only call another
' handler, so a toolbar button, a menu item and a link label all follow one path. Database work
' reuses the class-wide cmd and reader fields, and each reader is closed before the next command
' runs on the same connection. The maintenance actions change every row that matches their
' condition in one statement and then report success in a message box.
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel
Partial Public Class accountwork
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Removes rows of productname that repeat a name and keeps the copy that was numbered first.
    ''' It adds a temporary autoincrement sno column so that otherwise identical rows can be told
    ''' apart. It then deletes every row whose sno is not the smallest in its name group and drops
    ''' sno again. Example: rows named A, B, A get sno 1, 2, 3. The group minimums are 1 for A and 2
    ''' for B, so only row 3 is deleted. The duplicate-item-name menu entry is wired to this same
    ''' handler.
    ''' </summary>
    Private Sub ProductNameDbnullUpdateToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductNameDbnullUpdateToolStripMenuItem1.Click, DeleteDublicateItemNameToolStripMenuItem.Click
        ' Rows with no name are given the value 0 first, so they fall into one name group and are
        ' reduced to a single row like any other duplicate. This statement sits outside every Try,
        ' so a database error here leaves the handler before the rebuild starts.
        cmd = New OleDbCommand("update productname set productname=" & 0 & " where productname is null", cnt)
        cmd.ExecuteNonQuery()
        ' Drops any sno column already in the table, such as one left by an earlier run that
        ' stopped after adding it. The error raised when no such column exists is ignored so the
        ' rebuild can go on.
        Try
            cmd = New OleDbCommand("alter table productname drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' The new autoincrement column gives each existing row its own number. The delete
            ' below needs that number to single out one copy among rows whose other values are the
            ' same.
            cmd = New OleDbCommand("alter table productname add  column sno autoincrement", cnt)
            cmd.ExecuteNonQuery()

            ' The grouped select of min(sno) is wrapped as the derived table temp_tab and read
            ' through SELECT *. This gives the list of sno values to keep, one per distinct name,
            ' and every row whose sno is not in that list is deleted.
            cmd = New OleDbCommand("delete from productname where sno not in( SELECT * FROM(select min(sno) from productname group by productname) AS temp_tab)", cnt)
            cmd.ExecuteNonQuery()
            ' sno is dropped again so the table ends with the columns it had before the run.
            cmd = New OleDbCommand("alter table productname drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            ' Any failure from adding the column onward shows the database message and skips the
            ' success box. If the failure came after sno was added, the column stays in the table
            ' until the next run removes it at the start.
            MsgBox(ex.Message)
            Exit Sub
        End Try
        MsgBox("<-- Success -->")
    End Sub

    ''' <summary>
    ''' Adding the window as an owned form keeps it above this one, and it is minimized and closed
    ''' together with this window. The call comes before Show, so the form is already owned when it
    ''' appears. The form is reached by its name rather than created with New, so repeated clicks
    ''' reuse whatever instance that name refers to.
    ''' </summary>
    Private Sub StockInoutPackingShowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockInoutPackingShowToolStripMenuItem.Click
        Me.AddOwnedForm(stockinoutpackingshow)
        stockinoutpackingshow.Show()
    End Sub

    ''' <summary>
    ''' Opens the bill replace window. Its owner is set before it is shown, as in the other menu
    ''' handlers.
    ''' </summary>
    Private Sub BillToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BillToolStripMenuItem.Click
        Me.AddOwnedForm(billreplace)
        billreplace.Show()
    End Sub
    Private Sub NewToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    Private Sub NewToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(purchaseentryclick)
        purchaseentryclick.Show()
    End Sub

    Private Sub StockSelectedProductToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockSelectedProductToolStripMenuItem.Click
        Me.AddOwnedForm(productbatchwiseverify)
        productbatchwiseverify.Show()
    End Sub

    Private Sub EntryToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryToolStripMenuItem2.Click
        Me.AddOwnedForm(godownbranchname)
        godownbranchname.Show()
    End Sub

    Private Sub TryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TryToolStripMenuItem.Click
        Me.AddOwnedForm(creditnoteentrywhoest)
        creditnoteentrywhoest.Show()
    End Sub

    Private Sub ExpiryUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExpiryUpdateToolStripMenuItem.Click
        Me.AddOwnedForm(productexpiryupdate)
        productexpiryupdate.Show()
    End Sub

    ''' <summary>
    ''' Sets the start and end of the financial year from two prompts, each prefilled with the
    ''' current text of the matching date picker. OleDb binds the ? markers by position, not by the
    ''' names given to the parameters. The start date must therefore be added before the end date.
    ''' With no WHERE clause, every row of financialyeardate receives the new pair.
    ''' </summary>
    Private Sub FinencialYearDateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinencialYearDateToolStripMenuItem.Click
        ' The dashboard reads the new year at its next Load.
        Try
            cmd = New OleDbCommand("update financialyeardate set startdate=?,enddate=?", cnt)
            ' The arguments run in order, so the start-date prompt appears before the end-date
            ' prompt. If the user cancels, InputBox returns an empty string, and that empty string
            ' is sent as the value. Whether the database accepts it decides if the Catch below
            ' shows an error.
            cmd.Parameters.AddWithValue("@startdate", InputBox("Start Date", "Financial Year Date", DateTimePicker4startfinan.Text))
            cmd.Parameters.AddWithValue("@enddate", InputBox("End Date", "Financial Year Date", DateTimePicker1endfinan.Text))
            cmd.ExecuteNonQuery()
            MsgBox("<---- Success ---->")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Creates a new productmonitor window on each click, so several can be open at once. Its grid
    ''' is bound to the table named productmonitorbatch from ds.Tables. Columns(0) exists only when
    ''' that table is present and has at least one column. After the window is shown, sign is set
    ''' back to 0.
    ''' </summary>
    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Dim frm = New productmonitor
        Me.AddOwnedForm(frm)
        frm.Show()
        ' The binding and column width are set after Show, so they are applied after the new
        ' form's Load event has run.
        frm.DataGridView1ALLNOBATCH.DataSource = ds.Tables("productmonitorbatch")
        frm.DataGridView1ALLNOBATCH.Columns(0).Width = 500
        sign = 0


    End Sub

    Private Sub AccountNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccountNameToolStripMenuItem.Click
        Me.AddOwnedForm(ladzerentery)
        ladzerentery.Show()
    End Sub
    ''' <summary>
    ''' Label17 is set to NEW after Show, so this text replaces whatever the label held once the
    ''' form's Load event has run.
    ''' </summary>
    Private Sub New1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles New1ToolStripMenuItem.Click
        Me.AddOwnedForm(ladzerentryspecialname)
        ladzerentryspecialname.Show()
        ladzerentryspecialname.Label17.Text = "NEW"
    End Sub

    ''' <summary>
    ''' Opens the sale invoice replace window as an owned form of this one.
    ''' </summary>
    Private Sub InvoiceNoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceNoToolStripMenuItem.Click
        Me.AddOwnedForm(billreplacesale)
        billreplacesale.Show()
    End Sub

    Private Sub ByExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByExcelToolStripMenuItem.Click
        Me.AddOwnedForm(purchaseimportbyexcel)
        purchaseimportbyexcel.Show()
    End Sub

    Private Sub M2ClickToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M2ClickToolStripMenuItem.Click

    End Sub

    
    Private Sub PriceListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriceListToolStripMenuItem.Click
        Me.AddOwnedForm(productpricelist)
        productpricelist.Show()
    End Sub

    Private Sub CreditNoteReturnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreditNoteReturnToolStripMenuItem.Click

    End Sub

    Private Sub DateWiseWhosaleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateWiseWhosaleToolStripMenuItem.Click
        Me.AddOwnedForm(profitdatewisewhosale)
        profitdatewisewhosale.Show()
    End Sub

    Private Sub ProfitBillWisewithoutTaxWhosaleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProfitBillWisewithoutTaxWhosaleToolStripMenuItem.Click
        Me.AddOwnedForm(saleprofitbillwisewhosale)
        saleprofitbillwisewhosale.Show()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click

        
    End Sub

    Private Sub BillRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BillRateToolStripMenuItem.Click
        Me.AddOwnedForm(billingratereplace)
        billingratereplace.Show()
    End Sub

    Private Sub DeleteBillByForceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteBillByForceToolStripMenuItem.Click
        Me.AddOwnedForm(deletebillbyforce)
        deletebillbyforce.Show()

    End Sub

    Private Sub ReplaceDublicateBillNoWithSeriesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReplaceDublicateBillNoWithSeriesToolStripMenuItem.Click
        Me.AddOwnedForm(replacebillnowithseries)
        replacebillnowithseries.Show()
    End Sub

   
    ''' <summary>
    ''' Creates a separate stockreportshort window on each click and sets it up over the stockentry
    ''' table from ds.Tables. The stock value label, its total box and Button8 are hidden, and
    ''' Button10 is shown. The first cell is selected and the grid gets focus, so keyboard
    ''' navigation works at once. Every setting comes after Show, so it is applied after the form's
    ''' Load event. Assigning CurrentCell requires that row 0 exists in the grid.
    ''' </summary>
    Private Sub EntryToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryToolStripMenuItem10.Click
        Dim frm = New stockreportshort
        Me.AddOwnedForm(frm)
        frm.Show()
        frm.DataGridView1productlist.DataSource = ds.Tables("stockentry")
        frm.DataGridView1productlist.Columns(0).Width = 300
        frm.DataGridView1productlist.CurrentCell = frm.DataGridView1productlist.Rows(0).Cells(0)
        frm.Label3.Hide()
        frm.txttotalstockvalue.Hide()
        frm.DataGridView1productlist.Select()
        frm.Button10.Show()
        frm.Button8.Hide()
    End Sub

    Private Sub ProductCompanyGroupWiseSummaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductCompanyGroupWiseSummaryToolStripMenuItem.Click
        Me.AddOwnedForm(purchaseitemwisesummary)
        purchaseitemwisesummary.Show()
    End Sub

    Private Sub ProductCompanyGroupWiseSummaryToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductCompanyGroupWiseSummaryToolStripMenuItem1.Click
        Me.AddOwnedForm(saleitemwisesummary)
        saleitemwisesummary.Show()
    End Sub

    Private Sub NewToolStripMenuItem19_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem19.Click
        Me.AddOwnedForm(opticalbill)
        opticalbill.Show()
    End Sub
    Private Sub UpdateDeleteToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateDeleteToolStripMenuItem15.Click
        Me.AddOwnedForm(saleopticalupdate)
        saleopticalupdate.Show()
    End Sub
    Private Sub ItemNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemNameToolStripMenuItem.Click
        Me.AddOwnedForm(productnameentry)
        productnameentry.Show()
    End Sub
    Private Sub DuesReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DuesReportToolStripMenuItem.Click
        Me.AddOwnedForm(opticalladgershow)
        opticalladgershow.Show()
    End Sub

    Private Sub DailyIncomeExpensesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DailyIncomeExpensesToolStripMenuItem.Click
        Me.AddOwnedForm(dailycollection)
        dailycollection.Show()
    End Sub

    ''' <summary>
    ''' Passes a fixed web address to Process.Start, which hands it to the system's default handler.
    ''' No value from this program is added to the address.
    ''' </summary>
    Private Sub DownloadExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownloadExcelToolStripMenuItem.Click
        Process.Start("https://ewaybill.nic.in/Staticpages/Bulktools.aspx")
    End Sub

    Private Sub NetPurRateUpdateInStockValueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetPurRateUpdateInStockValueToolStripMenuItem.Click
        Me.AddOwnedForm(stockpurnetrateupdate)
        stockpurnetrateupdate.Show()
    End Sub

    Private Sub NewToolStripMenuItem20_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    Private Sub UpdateToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PointOfSaleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PointOfSaleToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Opens the same sale update window that SaleToolStripMenuItem2 and LinkLabel6 open.
    ''' </summary>
    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Me.AddOwnedForm(salepointofsaleupdate)
        salepointofsaleupdate.Show()
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Me.AddOwnedForm(helpbarcode)
        helpbarcode.Show()
    End Sub

    ''' <summary>
    ''' TimeOfDay returns a Date that holds only a time on the base date. VB's conversion of such a
    ''' Date to text prints just the time part, so the label shows the clock without a date. How
    ''' often it refreshes depends on Timer1's Interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lbltime.Text = TimeOfDay
    End Sub

    Private Sub NewToolStripMenuItem20_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem20.Click
        Me.AddOwnedForm(quotationreport)
        quotationreport.Show()
    End Sub

    Private Sub ItemGroupWiseSaleDetailsBatchAllTradeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens a chat web address whose query already carries a recipient number and a greeting text.
    ''' The %20 in the text is an encoded space.
    ''' </summary>
    Private Sub WhatsAppToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WhatsAppToolStripMenuItem1.Click
        Process.Start("https://web.whatsapp.com/send?phone=915550100000&text=Hello%20Sample User")

    End Sub

    ''' <summary>
    ''' Opens the same purchase update window that Button9pop and LinkLabel7 open.
    ''' </summary>
    Private Sub PurchaseToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseToolStripMenuItem1.Click
        Me.AddOwnedForm(pointofpurchaseupdate)
        pointofpurchaseupdate.Show()
    End Sub

    Private Sub StockToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockToolStripMenuItem1.Click

    End Sub

    Private Sub ItemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemToolStripMenuItem.Click
        Me.AddOwnedForm(itemnameimportm2click)
        itemnameimportm2click.Show()
    End Sub

    ''' <summary>
    ''' Opens the same purchase update window as the purchase menu item and LinkLabel7.
    ''' </summary>
    Private Sub Button9pop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9pop.Click
        Me.AddOwnedForm(pointofpurchaseupdate)
        pointofpurchaseupdate.Show()
    End Sub

    Private Sub SaleToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaleToolStripMenuItem2.Click
        Me.AddOwnedForm(salepointofsaleupdate)
        salepointofsaleupdate.Show()
    End Sub

    ''' <summary>
    ''' Opens the same stock-out update window that Button9 and LinkLabel14 open.
    ''' </summary>
    Private Sub StockOutPosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockOutPosToolStripMenuItem.Click
        Me.AddOwnedForm(estimateoutpointofsaleupdate)
        estimateoutpointofsaleupdate.Show()
    End Sub

    Private Sub DeleteDublicateAccountNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteDublicateAccountNameToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Opens the same stock-out update window as StockOutPosToolStripMenuItem and LinkLabel14.
    ''' </summary>
    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.AddOwnedForm(estimateoutpointofsaleupdate)
        estimateoutpointofsaleupdate.Show()
    End Sub

    Private Sub OpticalItemNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpticalItemNameToolStripMenuItem.Click
        Me.AddOwnedForm(opticalitemnamereplace)
        opticalitemnamereplace.Show()
    End Sub

    Private Sub SaleposItemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaleposItemToolStripMenuItem.Click
        Me.AddOwnedForm(saleitemnamereplace)
        saleitemnamereplace.Show()
    End Sub

    Private Sub RetailSaleItemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RetailSaleItemToolStripMenuItem.Click
        Me.AddOwnedForm(purchaseitemnamereplace)
        purchaseitemnamereplace.Show()
    End Sub

    Private Sub OfferTagPrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OfferTagPrintToolStripMenuItem.Click
        Me.AddOwnedForm(offertagprint)
        offertagprint.Show()
    End Sub

    Private Sub GodownBranchReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GodownBranchReportToolStripMenuItem.Click
        Me.AddOwnedForm(godownbranchreport)
        godownbranchreport.Show()
    End Sub
    ''' <summary>
    ''' Prepares the wholesale sale entry form with the next entry number, the current bill series
    ''' and the next invoice number, then shows it. Both numbers come from max plus one over
    ''' saleentrywho. On an empty table the maximum is null, and null plus one is still null, so the
    ''' DBNull branch starts numbering at 1. A maximum of 41 gives 42. The wholesale menu item and
    ''' the btnwhosale button also reach this handler.
    ''' </summary>
    Private Sub linksalewho_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linksalewho.LinkClicked
        cmd = New OleDbCommand("select max(entryno)+1 from saleentrywho", cnt)
        reader = cmd.ExecuteReader
        ' An aggregate query with no GROUP BY returns exactly one row, so this loop body runs
        ' once.
        While reader.Read
            If IsDBNull(reader.Item(0)) = True Then
                ' Assigning the integer 1 to Text relies on VB's implicit conversion, which gives
                ' the string 1.
                saleentrywho.txtentryno.Text = 1

            Else
                saleentrywho.txtentryno.Text = reader.Item(0)
            End If

        End While
        ' OleDb allows only one open data reader per connection, so this reader must be closed
        ' before the series query runs on cnt.
        reader.Close()

        ' Every row of invno is read and the last one wins. If the table is empty, billformatname
        ' and the series box keep the values they had before this click.
        cmd = New OleDbCommand("select invname from invno", cnt)
        reader = cmd.ExecuteReader()
        While reader.Read
            billformatname = reader.Item(0)
            saleentrywho.txtseries.Text = billformatname
        End While
        reader.Close()

        ' invno is counted separately from entryno, so the two suggested numbers can differ. Right
        ' after the replace-entry-number tool copies entryno into invno on every row, both
        ' maximums are equal and the two suggestions match.
        cmd = New OleDbCommand("select max(invno)+1 from saleentrywho", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader.Item(0)) = True Then
                saleentrywho.txtinvno.Text = 1

            Else
                saleentrywho.txtinvno.Text = reader.Item(0)
            End If

        End While
        reader.Close()
        ' The three boxes are filled before Show, so their values are already there when the
        ' form's Load event runs on first showing.
        Me.AddOwnedForm(saleentrywho)
        saleentrywho.Show()

        ' Button2 is hidden after Show, so this setting is applied after the form's Load event has
        ' run.
        saleentrywho.Button2.Hide()
    End Sub

    ''' <summary>
    ''' Opens the same wholesale sale update window as UpdateDeleteToolStripMenuItem8.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.AddOwnedForm(salewhosaleupdate)
        salewhosaleupdate.Show()
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Me.AddOwnedForm(salepointofsaleupdate)
        salepointofsaleupdate.Show()
    End Sub

    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        Me.AddOwnedForm(estimateoutpointofsaleupdate)
        estimateoutpointofsaleupdate.Show()
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Me.AddOwnedForm(pointofpurchaseupdate)
        pointofpurchaseupdate.Show()
    End Sub

    ''' <summary>
    ''' Uses the same max-plus-one numbering as the wholesale entry, here over
    ''' purchaseentry.entryno, and writes the result into the form's txtinvnoauoto box. An empty
    ''' table starts at 1, and a maximum of 99 gives 100. NewToolStripMenuItem6 and the btnpur
    ''' button reach this handler as well.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        cmd = New OleDbCommand("select max(entryno)+1 from purchaseentry", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader.Item(0)) = True Then
                purchaseentry.txtinvnoauoto.Text = 1

            Else
                purchaseentry.txtinvnoauoto.Text = reader.Item(0)
            End If

        End While
        ' Closes the reader before the form opens, so the connection is free for any command the
        ' purchase form runs.
        reader.Close()
        Me.AddOwnedForm(purchaseentry)
        purchaseentry.Show()
    End Sub

    ''' <summary>
    ''' Shows and enables the retail sale button on this window before opening the purchase update
    ''' form. That button is wired to EntryToolStripMenuItem_Click, the same handler as the retail
    ''' sale entry menu item.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        btnretail.Show()
        btnretail.Enabled = True
        Me.AddOwnedForm(purupdate)
        purupdate.Show()

    End Sub

    ''' <summary>
    ''' One payment form serves receipts, vouchers and contras. The entry type text and the heading
    ''' are set before Show, so they are in place when the form first loads. If that instance is
    ''' already open, the same window switches to the new type in place. NewToolStripMenuItem4 and
    ''' btneceipt also route here.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        paymentreceipt.cmbentrytype.Text = "RECEIPT"
        paymentreceipt.Label6.Text = "Payment Receipt"
        Me.AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()
    End Sub

    ''' <summary>
    ''' Voucher setup of the shared payment form, using the same steps as the receipt link.
    ''' NewToolStripMenuItem5 and btnvoucher call this handler.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        paymentreceipt.cmbentrytype.Text = "VOUCHER"
        paymentreceipt.Label6.Text = "Payment Voucher"
        Me.AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()
    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked

        Me.AddOwnedForm(journalreceipt)
        journalreceipt.Show()
    End Sub

    ''' <summary>
    ''' Contra setup of the shared payment form, using the same steps as the receipt link.
    ''' NewToolStripMenuItem9 calls this handler.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        paymentreceipt.cmbentrytype.Text = "CONTRA"
        paymentreceipt.Label6.Text = "Payment Countra"
        Me.AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()
    End Sub

    ''' <summary>
    ''' This link and LinkLabel11 open the same payment update window. So do the three menu items
    ''' wired to UpdateDeleteToolStripMenuItem2_Click.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        Me.AddOwnedForm(paymentupdate)
        paymentupdate.Show()
    End Sub

    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        Me.AddOwnedForm(paymentupdate)
        paymentupdate.Show()
    End Sub

    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        Me.AddOwnedForm(gstr1summarywhosale)
        gstr1summarywhosale.Show()
    End Sub

    ''' <summary>
    ''' Opens the same purchase GST return window as Gstr2ToolStripMenuItem.
    ''' </summary>
    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        Me.AddOwnedForm(gstr2)
        gstr2.Show()
    End Sub

    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        recentfileopenreport()

    End Sub

    Private Sub NewGiveAndReturnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewGiveAndReturnToolStripMenuItem.Click
        Me.AddOwnedForm(saleorderreturn)
        saleorderreturn.Show()
    End Sub

    Private Sub DirectBillOtherToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DirectBillOtherToolStripMenuItem.Click

    End Sub

    Private Sub DataGridView1daybook_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1daybook.CellContentClick

    End Sub

    Private Sub NewToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem21.Click
        Me.AddOwnedForm(saleposouick)
        saleposouick.Show()


    End Sub

    Private Sub Gstr3bToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gstr3bToolStripMenuItem.Click

        Me.AddOwnedForm(gstr3b)
        gstr3b.Show()

    End Sub

    Private Sub CredinoteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CredinoteToolStripMenuItem.Click
        Me.AddOwnedForm(pointofcreditnoteupdate)
        pointofcreditnoteupdate.Show()

    End Sub

    Private Sub DebitNotePurReturnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DebitNotePurReturnToolStripMenuItem.Click


    End Sub

    Private Sub Gstr9bToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gstr9bToolStripMenuItem.Click

        Me.AddOwnedForm(gstr9reportyearly)
        gstr9reportyearly.Show()

    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        Me.AddOwnedForm(vanloadingreporterp)
        vanloadingreporterp.Show()

    End Sub

    Private Sub NewHsnHasCodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewHsnHasCodeToolStripMenuItem.Click
        Me.AddOwnedForm(hsncodelist)
        hsncodelist.Show()

    End Sub

    Private Sub CuiToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CuiToolStripMenuItem.Click
        Me.AddOwnedForm(accountworkprintsetup)
        accountworkprintsetup.Show()


    End Sub

    Private Sub StockValueBatchWise2025NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockValueBatchWise2025NewToolStripMenuItem.Click
        Me.AddOwnedForm(stockvaluebatchwise2025)
        stockvaluebatchwise2025.Show()
    End Sub

    Private Sub btnstockreportwhoerp2025_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnstockreportwhoerp2025.Click
        Me.AddOwnedForm(stockreportshortwhoerp2025)
        stockreportshortwhoerp2025.Show()
    End Sub

    Private Sub SaleReportToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaleReportToolStripMenuItem3.Click
        Me.AddOwnedForm(salereportwholsale)
        salereportwholsale.Show()
    End Sub

    Private Sub EmployeeNameListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmployeeNameListToolStripMenuItem.Click
        Me.AddOwnedForm(employeenamelist)
        employeenamelist.Show()

    End Sub

    ''' <summary>
    ''' Copies entryno into invno on every row of saleentrywho, with no row filter. Example: a row
    ''' with entryno 15 and invno 3 ends with invno 15. There is no Try here, so a database error is
    ''' not caught in this handler and the success box does not appear.
    ''' </summary>
    Private Sub ReplaceEntryNo2IToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReplaceEntryNo2IToolStripMenuItem.Click
        cmd = New OleDbCommand("update saleentrywho set invno=entryno", cnt)
        cmd.ExecuteNonQuery()
        MsgBox("< Success >")

    End Sub

    ''' <summary>
    ''' Rewrites one fixed expiry text in stockentry to another fixed text. The match is on exact
    ''' text, so the dash and slash spellings each need their own statement. A value written in any
    ''' other format is left as it is. Running the tool again changes nothing further, because the
    ''' new value no longer matches either condition.
    ''' </summary>
    Private Sub AllExpDate1111111Or111111Convert2023YearOneTimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllExpDate1111111Or111111Convert2023YearOneTimeToolStripMenuItem.Click

        cmd = New OleDbCommand("update stockentry set expirydate='01-11-2030' where expirydate='01-11-1111'", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("update stockentry set expirydate='01/11/2030' where expirydate='01/11/1111'", cnt)
        cmd.ExecuteNonQuery()

        MsgBox("< Success >")


    End Sub

    Private Sub UpdateDeleteToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateDeleteToolStripMenuItem10.Click
        Me.AddOwnedForm(purupdateorder)
        purupdateorder.Show()

    End Sub

    Private Sub ItemWiseWithSupploerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemWiseWithSupploerToolStripMenuItem.Click
        Me.AddOwnedForm(purchaseorderreportitemwise)
        purchaseorderreportitemwise.Show()

    End Sub

    Private Sub ProductBatchBlanckReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductBatchBlanckReportToolStripMenuItem.Click
        Me.AddOwnedForm(productstockblanckbatchdetails)
        productstockblanckbatchdetails.Show()

    End Sub

    Private Sub ReceiptToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiptToolStripMenuItem2.Click
        Me.AddOwnedForm(collectionreport)
        collectionreport.Show()

    End Sub
    ''' <summary>
    ''' Opens the same account entry window as AccountNameToolStripMenuItem.
    ''' </summary>
    Private Sub AccountNameToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccountNameToolStripMenuItem1.Click
        Me.AddOwnedForm(ladzerentery)
        ladzerentery.Show()
    End Sub

    ''' <summary>
    ''' Retail sale entry: suggests max(entryno)+1 from saleentry, or 1 when that table is empty, in
    ''' the form's txtinvno box, then shows the form. The btnretail button on this window, which
    ''' LinkLabel3 reveals, runs this same handler.
    ''' </summary>
    Private Sub EntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryToolStripMenuItem.Click, btnretail.Click
        cmd = New OleDbCommand("select max(entryno)+1 from saleentry", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader.Item(0)) = True Then
                saleentry.txtinvno.Text = 1
            Else
                saleentry.txtinvno.Text = reader.Item(0)
            End If
        End While
        ' The reader is closed before Show, so any command the sale form runs while loading finds
        ' the connection free.
        reader.Close()
        Me.AddOwnedForm(saleentry)
        saleentry.Show()
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        Me.AddOwnedForm(saleupdate)
        saleupdate.Show()
    End Sub

    Private Sub UpdateBillWithEstimateSaleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateBillWithEstimateSaleToolStripMenuItem.Click
        Me.AddOwnedForm(salewithestupdate)
        salewithestupdate.Show()
    End Sub

    ''' <summary>
    ''' Reuses the wholesale link handler, so the menu item, the btnwhosale button and the link all
    ''' number a new entry the same way. e is passed as Nothing, which works only while the called
    ''' handler never reads its event arguments.
    ''' </summary>
    Private Sub EntryToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryToolStripMenuItem4.Click, btnwhosale.Click
        linksalewho_LinkClicked(sender, Nothing)
    End Sub

    ''' <summary>
    ''' Opens the same wholesale update window as LinkLabel1.
    ''' </summary>
    Private Sub UpdateDeleteToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateDeleteToolStripMenuItem8.Click
        Me.AddOwnedForm(salewhosaleupdate)
        salewhosaleupdate.Show()
    End Sub

    Private Sub NewToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem10.Click
        Me.AddOwnedForm(saleorderquick)
        saleorderquick.Show()
    End Sub

    Private Sub UpdateToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem3.Click
        Me.AddOwnedForm(saleorderupdate)
        saleorderupdate.Show()
    End Sub

    ''' <summary>
    ''' Reuses the purchase link handler, so the purchase menu item and btnpur get the same
    ''' next-entry-number logic as LinkLabel2. As above, the event arguments are passed as Nothing.
    ''' </summary>
    Private Sub NewToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem6.Click, btnpur.Click
        LinkLabel2_LinkClicked(sender, Nothing)
    End Sub

    ''' <summary>
    ''' Opens the same purchase update window as LinkLabel3, but does not reveal the retail sale
    ''' button.
    ''' </summary>
    Private Sub UpdateDeleteToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateDeleteToolStripMenuItem4.Click
        Me.AddOwnedForm(purupdate)
        purupdate.Show()
    End Sub

    ''' <summary>
    ''' The update menu item and NewToolStripMenuItem11 both open the purchase order form.
    ''' </summary>
    Private Sub UpdateToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem2.Click, NewToolStripMenuItem11.Click
        Me.AddOwnedForm(purchaseentryorder)
        purchaseentryorder.Show()
    End Sub

    ''' <summary>
    ''' Opens the same purchase order update window as UpdateDeleteToolStripMenuItem10.
    ''' </summary>
    Private Sub UpdateDeleteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateDeleteToolStripMenuItem1.Click
        Me.AddOwnedForm(purupdateorder)
        purupdateorder.Show()
    End Sub

    Private Sub PatientRegistrationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientRegistrationToolStripMenuItem.Click
        Me.AddOwnedForm(registration)
        registration.Show()
    End Sub

    Private Sub NewToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem15.Click
        Me.AddOwnedForm(salewhosalepos)
        salewhosalepos.Show()
    End Sub

    Private Sub QuotationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuotationToolStripMenuItem.Click
        Me.AddOwnedForm(posquotationentry)
        posquotationentry.Show()
    End Sub

    Private Sub NewToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem22.Click
        Me.AddOwnedForm(enquaryentry)
        enquaryentry.Show()
    End Sub

    Private Sub AARTHWORKToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AARTHWORKToolStripMenuItem.Click
        Me.AddOwnedForm(greenvegetablework)
        greenvegetablework.Show()
    End Sub

    Private Sub EntryToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryToolStripMenuItem8.Click
        Me.AddOwnedForm(saleflexentry)
        saleflexentry.Show()
    End Sub

    Private Sub OpeningCashEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpeningCashEntryToolStripMenuItem.Click
        Me.AddOwnedForm(dailyopeningcashentry)
        dailyopeningcashentry.Show()
    End Sub

    ''' <summary>
    ''' Routes the receipt menu item and btneceipt through LinkLabel4's handler, so the payment form
    ''' is set to RECEIPT before it is shown.
    ''' </summary>
    Private Sub NewToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem4.Click, btneceipt.Click
        LinkLabel4_LinkClicked(sender, Nothing)
    End Sub

    ''' <summary>
    ''' Three separate menu items open the same payment update window here. LinkLabel10 and
    ''' LinkLabel11 open it as well.
    ''' </summary>
    Private Sub UpdateDeleteToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateDeleteToolStripMenuItem2.Click, UpdateDeleteToolStripMenuItem3.Click, UpdateToolStripMenuItem1.Click
        Me.AddOwnedForm(paymentupdate)
        paymentupdate.Show()
    End Sub

    ''' <summary>
    ''' Routes the voucher menu item and btnvoucher through LinkLabel5's handler, so the payment
    ''' form is set to VOUCHER.
    ''' </summary>
    Private Sub NewToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem5.Click, btnvoucher.Click
        LinkLabel5_LinkClicked(sender, Nothing)
    End Sub

    ''' <summary>
    ''' Routes this menu item through LinkLabel9's handler, so the payment form is set to CONTRA.
    ''' </summary>
    Private Sub NewToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem9.Click
        LinkLabel9_LinkClicked(sender, Nothing)
    End Sub

    ''' <summary>
    ''' Opens the same journal entry window as LinkLabel8.
    ''' </summary>
    Private Sub EntryToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryToolStripMenuItem7.Click
        Me.AddOwnedForm(journalreceipt)
        journalreceipt.Show()
    End Sub

    Private Sub UpdateDeleteToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateDeleteToolStripMenuItem9.Click
        Me.AddOwnedForm(journalupdate)
        journalupdate.Show()
    End Sub

    Private Sub ReceiptToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiptToolStripMenuItem1.Click
        Me.AddOwnedForm(receiptproperties)
        receiptproperties.Show()
    End Sub

    Private Sub VoucherToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VoucherToolStripMenuItem1.Click
        Me.AddOwnedForm(voucherproperties)
        voucherproperties.Show()
    End Sub

    Private Sub ReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportToolStripMenuItem.Click
        Me.AddOwnedForm(receiptpropertiesreport)
        receiptpropertiesreport.Show()
    End Sub

    Private Sub NewToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem23.Click
        Me.AddOwnedForm(quickaccounting)
        quickaccounting.Show()
    End Sub

    Private Sub SetupToolToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetupToolToolStripMenuItem.Click
        Me.AddOwnedForm(mfgcomponentssetup)
        mfgcomponentssetup.Show()
    End Sub

    Private Sub SaleRetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaleRetailsToolStripMenuItem.Click
        Me.AddOwnedForm(salepointofsaleupdatejms)
        salepointofsaleupdatejms.Show()
    End Sub

    Private Sub DayBookToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DayBookToolStripMenuItem1.Click
        Me.AddOwnedForm(daybookreportwindow)
        daybookreportwindow.Show()
    End Sub

    Private Sub AdminWindowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdminWindowToolStripMenuItem.Click
        Me.AddOwnedForm(adminwindow)
        adminwindow.Show()
    End Sub

    Private Sub VanLoadingReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VanLoadingReportToolStripMenuItem.Click
        Me.AddOwnedForm(vanloadingreport)
        vanloadingreport.Show()
    End Sub

    Private Sub VToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VToolStripMenuItem.Click
        Me.AddOwnedForm(vanlading)
        vanlading.Show()
    End Sub

    ''' <summary>
    ''' The bill-wise wholesale menu item and btnsalereportwhosale open the same report that
    ''' SaleReportToolStripMenuItem3 opens.
    ''' </summary>
    Private Sub BillWiseWToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BillWiseWToolStripMenuItem.Click, btnsalereportwhosale.Click
        Me.AddOwnedForm(salereportwholsale)
        salereportwholsale.Show()
    End Sub

    ''' <summary>
    ''' The retail bill-wise menu item and btnsalereportretail share this one report window.
    ''' </summary>
    Private Sub BillWiseRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BillWiseRToolStripMenuItem.Click, btnsalereportretail.Click
        Me.AddOwnedForm(salereport)
        salereport.Show()
    End Sub

    ''' <summary>
    ''' Two menu items, bill-and-party-wise and SaleReportToolStripMenuItem2, open the same sale
    ''' report.
    ''' </summary>
    Private Sub BillWiseAndPartyWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BillWiseAndPartyWiseToolStripMenuItem.Click, SaleReportToolStripMenuItem2.Click
        Me.AddOwnedForm(hqtbillwisesale)
        hqtbillwisesale.Show()
    End Sub

    Private Sub DoctorAndCustoemrRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoctorAndCustoemrRToolStripMenuItem.Click
        Me.AddOwnedForm(salereportdoctorretail)
        salereportdoctorretail.Show()
    End Sub

    ''' <summary>
    ''' The supplier-wise purchase menu item and btnpurreport open the same purchase report.
    ''' </summary>
    Private Sub BillWiseAndSupplierWiseToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BillWiseAndSupplierWiseToolStripMenuItem1.Click, btnpurreport.Click
        Me.AddOwnedForm(purreport)
        purreport.Show()
    End Sub

    Private Sub ItemWiseAndDateWisePurStockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemWiseAndDateWisePurStockToolStripMenuItem.Click
        Me.AddOwnedForm(purchasereportitemanddate)
        purchasereportitemanddate.Show()
    End Sub

    Private Sub CollectionHeadQuaterWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollectionHeadQuaterWiseToolStripMenuItem.Click
        Me.AddOwnedForm(hqtwisesalecollection)
        hqtwisesalecollection.Show()
    End Sub

    Private Sub CollectionReportToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollectionReportToolStripMenuItem1.Click
        Me.AddOwnedForm(hqtbillwisecollection)
        hqtbillwisecollection.Show()
    End Sub

    ''' <summary>
    ''' The group account menu item, btnledger and the employee ledger menu item all open the same
    ''' ledger window.
    ''' </summary>
    Private Sub GroupAccountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupAccountToolStripMenuItem.Click, btnledger.Click, EmployeeLedgerToolStripMenuItem.Click
        Me.AddOwnedForm(ladgeraccount)
        ladgeraccount.Show()
    End Sub

    Private Sub OneByOneLedzerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OneByOneLedzerToolStripMenuItem.Click
        Me.AddOwnedForm(dailyreport)
        dailyreport.Show()
    End Sub

    ''' <summary>
    ''' The retail stock menu item and btnstockretails share this stock report window.
    ''' </summary>
    Private Sub RetailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RetailToolStripMenuItem.Click, btnstockretails.Click
        Me.AddOwnedForm(stockreportretail)
        stockreportretail.Show()
    End Sub

    ''' <summary>
    ''' The wholesale stock menu item and btnstockwhosale share this stock report window.
    ''' </summary>
    Private Sub WhosaleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WhosaleToolStripMenuItem.Click, btnstockwhosale.Click
        Me.AddOwnedForm(stockreportshortwho)
        stockreportshortwho.Show()
    End Sub

    Private Sub CurrentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentToolStripMenuItem.Click
        Me.AddOwnedForm(stockreportbatchwise)
        stockreportbatchwise.Show()
    End Sub

    Private Sub StockValueBatchWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockValueBatchWiseToolStripMenuItem.Click
        Me.AddOwnedForm(stockvaluebatchwise)
        stockvaluebatchwise.Show()
    End Sub

    Private Sub StockStatmentToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockStatmentToolStripMenuItem1.Click
        Me.AddOwnedForm(stockstatmentmain2023)
        stockstatmentmain2023.Show()
    End Sub

    Private Sub StockStatmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockStatmentToolStripMenuItem.Click
        Me.AddOwnedForm(stockstatment)
        stockstatment.Show()
    End Sub

    Private Sub StockStatmentDateWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockStatmentDateWiseToolStripMenuItem.Click
        Me.AddOwnedForm(stockstatmentdatewise)
        stockstatmentdatewise.Show()
    End Sub

    Private Sub WithBatchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WithBatchToolStripMenuItem.Click
        Me.AddOwnedForm(stockratewisewithbatch)
        stockratewisewithbatch.Show()
    End Sub

    Private Sub MinimamQtyReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimamQtyReportToolStripMenuItem.Click
        Me.AddOwnedForm(stockreportminimamqty)
        stockreportminimamqty.Show()
    End Sub

    ''' <summary>
    ''' The bill-wise profit menu item and btnprofitreport share this profit report window.
    ''' </summary>
    Private Sub ProfitBillWisewithoutTaxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProfitBillWisewithoutTaxToolStripMenuItem.Click, btnprofitreport.Click
        Me.AddOwnedForm(saleprofitbillwise)
        saleprofitbillwise.Show()
    End Sub

    Private Sub DateWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateWiseToolStripMenuItem.Click
        Me.AddOwnedForm(profitdatewise)
        profitdatewise.Show()
    End Sub

    Private Sub Gstr1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gstr1ToolStripMenuItem.Click
        Me.AddOwnedForm(gstr1allnew)
        gstr1allnew.Show()
    End Sub

    Private Sub Gstr1HToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gstr1HToolStripMenuItem.Click
        Me.AddOwnedForm(gstr1hospital)
        gstr1hospital.Show()
    End Sub

    ''' <summary>
    ''' Opens the same purchase GST return window as LinkLabel13.
    ''' </summary>
    Private Sub Gstr2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gstr2ToolStripMenuItem.Click
        Me.AddOwnedForm(gstr2)
        gstr2.Show()
    End Sub

    Private Sub EinvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinvoiceToolStripMenuItem.Click
        Me.AddOwnedForm(einvoicebill)
        einvoicebill.Show()
    End Sub

    Private Sub SaleRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaleRToolStripMenuItem.Click
        Me.AddOwnedForm(saleentryretailerror)
        saleentryretailerror.Show()
    End Sub

    Private Sub PartyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartyToolStripMenuItem.Click
        Me.AddOwnedForm(billwiseoutstanding)
        billwiseoutstanding.Show()
    End Sub

    Private Sub ProfitAndLossAcToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProfitAndLossAcToolStripMenuItem.Click
        Me.AddOwnedForm(profitandlossreporthospital)
        profitandlossreporthospital.Show()
    End Sub

    Private Sub NewToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem7.Click
        Me.AddOwnedForm(creditnoteentry)
        creditnoteentry.Show()
    End Sub

    Private Sub NewWhosaleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewWhosaleToolStripMenuItem.Click
        Me.AddOwnedForm(creditnoteentrywho)
        creditnoteentrywho.Show()
    End Sub

    Private Sub UpdateDeleteToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateDeleteToolStripMenuItem5.Click
        Me.AddOwnedForm(creditnoteupdate)
        creditnoteupdate.Show()
    End Sub

    Private Sub UpdateToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem4.Click
        Me.AddOwnedForm(creditnotewhosaleupdate)
        creditnotewhosaleupdate.Show()
    End Sub

    Private Sub NewToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem8.Click
        Me.AddOwnedForm(debitnoteentry)
        debitnoteentry.Show()
    End Sub

    Private Sub UpdateDeleteToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateDeleteToolStripMenuItem6.Click
        Me.AddOwnedForm(purchasereturnreport)
        purchasereturnreport.Show()
    End Sub

    Private Sub NewToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem12.Click
        Me.AddOwnedForm(purchaseentryestimate)
        purchaseentryestimate.Show()
    End Sub

    Private Sub UpdateDeleteToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateDeleteToolStripMenuItem11.Click
        Me.AddOwnedForm(purestimateupdate)
        purestimateupdate.Show()
    End Sub

    Private Sub NewToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem13.Click
        Me.AddOwnedForm(saleentryretailest)
        saleentryretailest.Show()
    End Sub

    Private Sub EntryToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryToolStripMenuItem3.Click
        Me.AddOwnedForm(saleentrywhoest)
        saleentrywhoest.Show()
    End Sub

    Private Sub NewToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem14.Click
        Me.AddOwnedForm(breakageexpiry)
        breakageexpiry.Show()
    End Sub

    Private Sub AttandanceSheetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AttandanceSheetToolStripMenuItem.Click
        Me.AddOwnedForm(attandancesheetshow)
        attandancesheetshow.Show()
    End Sub

    Private Sub CheckInToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckInToolStripMenuItem.Click
        Me.AddOwnedForm(attandancein)
        attandancein.Show()
    End Sub

    Private Sub CheckOutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckOutToolStripMenuItem.Click
        Me.AddOwnedForm(attandancecheckout)
        attandancecheckout.Show()
    End Sub

    Private Sub CheckInOutWithBalanceReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckInOutWithBalanceReportToolStripMenuItem.Click
        Me.AddOwnedForm(attandancereport)
        attandancereport.Show()
    End Sub

    Private Sub CompanyMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompanyMasterToolStripMenuItem.Click
        Me.AddOwnedForm(companymaster)
        companymaster.Show()
    End Sub

    Private Sub LoanMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoanMasterToolStripMenuItem.Click
        Me.AddOwnedForm(loanmaster)
        loanmaster.Show()
    End Sub

    Private Sub EmployeeNameEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmployeeNameEntryToolStripMenuItem.Click
        Me.AddOwnedForm(employename)
        employename.Show()
    End Sub

    ''' <summary>
    ''' Opens the same employee list window as EmployeeNameListToolStripMenuItem.
    ''' </summary>
    Private Sub EmployeeListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmployeeListToolStripMenuItem.Click
        Me.AddOwnedForm(employeenamelist)
        employeenamelist.Show()
    End Sub

    Private Sub LeaveMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeaveMasterToolStripMenuItem.Click
        Me.AddOwnedForm(leavemaster)
        leavemaster.Show()
    End Sub

    Private Sub HolidayMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HolidayMasterToolStripMenuItem.Click
        Me.AddOwnedForm(holidaymaster)
        holidaymaster.Show()
    End Sub

    Private Sub SalaryPayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalaryPayToolStripMenuItem.Click
        Me.AddOwnedForm(paysalary)
        paysalary.Show()
    End Sub

    Private Sub UsernameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsernameToolStripMenuItem.Click
        Me.AddOwnedForm(usernameentry)
        usernameentry.Show()
    End Sub

    Private Sub SettingToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingToolStripMenuItem1.Click
        Me.AddOwnedForm(settingpassword)
        settingpassword.Show()
    End Sub

    Private Sub StockImportFromPurchaseStockInToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockImportFromPurchaseStockInToolStripMenuItem.Click
        Me.AddOwnedForm(stockimportfrompur)
        stockimportfrompur.Show()
    End Sub

    Private Sub UpdateProductSerialNoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateProductSerialNoToolStripMenuItem.Click
        Me.AddOwnedForm(productserialupdate)
        productserialupdate.Show()
    End Sub

    Private Sub RetailStockPackAndAmtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RetailStockPackAndAmtToolStripMenuItem.Click
        Me.AddOwnedForm(retailstockpackandamterror)
        retailstockpackandamterror.Show()
    End Sub

    Private Sub StockCurrentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockCurrentToolStripMenuItem.Click
        Me.AddOwnedForm(veryficitionaccountandstockcurrent)
        veryficitionaccountandstockcurrent.Show()
    End Sub

    Private Sub BalanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BalanceToolStripMenuItem.Click
        Me.AddOwnedForm(verifybalancepartycom)
        verifybalancepartycom.Show()
    End Sub

    Private Sub SetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetupToolStripMenuItem.Click
        Me.AddOwnedForm(emailsetup)
        emailsetup.Show()
    End Sub

    Private Sub NewItemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewItemToolStripMenuItem.Click
        Me.AddOwnedForm(whatsappnewitem)
        whatsappnewitem.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Me.AddOwnedForm(searchoption)
        searchoption.Show()
    End Sub

    ''' <summary>
    ''' Closes the login form first and then this window. Each form goes through its own normal
    ''' closing events.
    ''' </summary>
    Private Sub CloseSoftwreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseSoftwreToolStripMenuItem.Click
        login.Close()
        Me.Close()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Me.AddOwnedForm(producthistory)
        producthistory.Show()
    End Sub

End Class
