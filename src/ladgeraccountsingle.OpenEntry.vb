' Reopens a saved voucher from the ledger grid for editing. Pressing Enter on a row reads the
' voucher type code from cell 1 and the entry number from cell 7. It then loads the matching
' header and item rows into that voucher type's entry form. Each branch follows the same pattern:
' a DataAdapter fills a DataSet with the header row, whose fields are copied by position into the
' form's controls; then the shared cmd and reader copy the detail rows into the form's grid, and
' the form is switched to update mode. The branches are separate If blocks that all test the same
' code, and SALE-W is tested twice, with its second block running last. Every detail query calls
' ExecuteReader on the shared connection cnt, so cnt must already be open.
Imports System.Data.OleDb

Partial Public Class ladgeraccountsingle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only Escape and Enter are handled; any other key falls through with no effect. For Enter,
    ''' DataGridView1 must have a current row, because each branch reads CurrentRow.Cells(1) before
    ''' entering any Try block.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        ' Escape leaves the ledger grid, shows GroupBox4 again and puts focus on datefromsale so a
        ' new date range can be typed.
        If e.KeyCode = Keys.Escape Then
            GroupBox4.Show()
            datefromsale.Select()

        ElseIf e.KeyCode = Keys.Enter Then
            ' Cell 1 holds the voucher type code and cell 7 the entry number used as the key in
            ' every query below. The code must match one of the literal strings exactly or no
            ' branch runs. For SALE-W, this block loads the wholesale sale, and the second SALE-W
            ' block near the end of the handler completes it.
            If DataGridView1.CurrentRow.Cells(1).Value = "SALE-W" Then

                ' The entry forms are used through their default instances, so the same form
                ' object is reused on every Enter press. AddOwnedForm makes it an owned window of
                ' the ledger, so it stays above this form and closes with it. This form is shown
                ' before its data is loaded, so if the load throws, it stays open with whatever
                ' fields were set before the failure.
                AddOwnedForm(saleentrywho)
                saleentrywho.Show()
                ' Any failure in the header or detail load is shown as a message box and stops the
                ' rest of this branch. That includes no header row for the entry number, a
                ' database null copied into a Text property, or a missing column ordinal.
                Try
                    Dim dtsal As DataSet = New DataSet
                    Dim qrysal As String
                    ' Val turns the cell text into a number before it is concatenated. For
                    ' example, a cell holding "105" gives the query "... where entryno=105". An
                    ' empty cell gives entryno=0, which normally finds no row, so Rows(0) throws
                    ' and the Catch shows the message.
                    qrysal = "select * from saleentrywho where entryno=" & Val(DataGridView1.CurrentRow.Cells(7).Value) & ""
                    Dim dasl As OleDbDataAdapter = New OleDbDataAdapter(qrysal, cnt)
                    Dim cbsl As OleDbCommandBuilder = New OleDbCommandBuilder(dasl)
                    ' Fill opens cnt for the query if it is closed and leaves it as it found it.
                    ' The header is then read as Tables(0).Rows(0), the first row returned.
                    dasl.Fill(dtsal, "saleentrywho")
                    ' Header fields are read by column position, not by name. The controls below
                    ' depend on the table keeping its column order, and a column added in the
                    ' middle would shift every later field.
                    saleentrywho.txtreceiveamt.Text = dtsal.Tables(0).Rows(0).Item(20)
                    saleentrywho.txtentryno.Text = dtsal.Tables(0).Rows(0).Item(0)
                    saleentrywho.txtinvno.Text = dtsal.Tables(0).Rows(0).Item(0)
                    saleentrywho.txtseries.Text = dtsal.Tables(0).Rows(0).Item(2)
                    saleentrywho.DATETIMEPIKERreg.Text = dtsal.Tables(0).Rows(0).Item(3)
                    saleentrywho.txttime.Text = dtsal.Tables(0).Rows(0).Item(4)
                    saleentrywho.txtname.Text = dtsal.Tables(0).Rows(0).Item(5)
                    saleentrywho.txtaddress1.Text = dtsal.Tables(0).Rows(0).Item(6)
                    saleentrywho.txtaddress2.Text = dtsal.Tables(0).Rows(0).Item(7)
                    saleentrywho.txtmobno.Text = dtsal.Tables(0).Rows(0).Item(8)
                    saleentrywho.cmbrefby.Text = dtsal.Tables(0).Rows(0).Item(9)
                    saleentrywho.txtnotes.Text = dtsal.Tables(0).Rows(0).Item(10)
                    saleentrywho.txtamt.Text = dtsal.Tables(0).Rows(0).Item(11)
                    saleentrywho.txtdis.Text = dtsal.Tables(0).Rows(0).Item(12)
                    saleentrywho.txttax.Text = dtsal.Tables(0).Rows(0).Item(13)
                    saleentrywho.txtadj.Text = dtsal.Tables(0).Rows(0).Item(14)
                    saleentrywho.txtfrieghtamt.Text = dtsal.Tables(0).Rows(0).Item(15)
                    saleentrywho.txtcashdisper.Text = dtsal.Tables(0).Rows(0).Item(16)
                    saleentrywho.txtcashdisamt.Text = dtsal.Tables(0).Rows(0).Item(17)
                    saleentrywho.txtrounded.Text = dtsal.Tables(0).Rows(0).Item(18)
                    saleentrywho.txtnetamt.Text = dtsal.Tables(0).Rows(0).Item(19)
                    saleentrywho.txtreceiveamt.Text = dtsal.Tables(0).Rows(0).Item(20)
                    ' recamt keeps the received amount from column 20. The last SALE-W block
                    ' writes it back into txtreceiveamt after all other branches have run.
                    recamt = dtsal.Tables(0).Rows(0).Item(20)
                    saleentrywho.cmbinvmode.Text = dtsal.Tables(0).Rows(0).Item(21)
                    saleentrywho.txttranportname.Text = dtsal.Tables(0).Rows(0).Item(22)
                    saleentrywho.txtvehicalno.Text = dtsal.Tables(0).Rows(0).Item(23)

                    ' The default form instance may still hold rows from an earlier voucher, so
                    ' its grid is cleared before the new detail rows are added.
                    saleentrywho.DataGridView1.Rows.Clear()
                    ' cmd and reader are fields shared across this handler rather than locals.
                    ' Each use replaces the previous command and reader, so a reader must be
                    ' closed before the next command runs on the same connection.
                    cmd = New OleDbCommand("select * from salewhosaledetail where entryno=" & Val(DataGridView1.CurrentRow.Cells(7).Value) & "", cnt)
                    reader = cmd.ExecuteReader()
                    Do While reader.Read() = True

                        ' The array maps reader ordinals to grid columns in the grid's order, not
                        ' the table's. For example, reader(12) fills grid column 8 and reader(9)
                        ' fills column 9. The two literal zeros fill grid columns 21 and 22, which
                        ' the SALE-F and PUR branches fill from reader(29) and reader(30). The
                        ' array has 29 values, so the grid must have at least that many columns.
                        saleentrywho.DataGridView1.Rows.Add(New Object() {reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), 0, 0, reader(0), reader(25), reader(27), reader(28), reader(29), reader(24)})


                    Loop
                    ' Closing the reader frees cnt for the next command, because an
                    ' OleDbConnection allows only one open DataReader at a time.
                    reader.Close()

                    ' Hiding Button1 and showing Button2, with Label17 reading "Update", puts the
                    ' form in edit mode so that saving rewrites this entry instead of adding a new
                    ' one.
                    saleentrywho.Button1.Hide()
                    saleentrywho.Button2.Show()
                    saleentrywho.Label17.Text = "Update"

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If

            ' Flex sales use their own header and detail tables. Unlike the SALE-W branch, the
            ' form is shown only after both loads succeed, so a failed load leaves it closed.
            If DataGridView1.CurrentRow.Cells(1).Value = "SALE-F" Then
                Try
                    Dim dtsale As DataSet = New DataSet
                    Dim qrysale As String
                    ' The key is built the same way as in every other branch: Val of cell 7,
                    ' concatenated into the where clause.
                    qrysale = "select * from saleentryflex where entryno=" & Val(DataGridView1.CurrentRow.Cells(7).Value) & ""
                    Dim dasale As OleDbDataAdapter = New OleDbDataAdapter(qrysale, cnt)
                    Dim cbsale As OleDbCommandBuilder = New OleDbCommandBuilder(dasale)
                    dasale.Fill(dtsale, "saleentryflex")

                    ' Besides the common fields in columns 0 to 21, this header also carries
                    ' transport, e-way bill, order and dispatch details in columns 22 to 35.
                    ' Columns 27, 28 and 30 are not copied into any control.
                    saleflexentry.txtentryno.Text = dtsale.Tables(0).Rows(0).Item(0)
                    saleflexentry.txtinvno.Text = dtsale.Tables(0).Rows(0).Item(1)
                    saleflexentry.txtseries.Text = dtsale.Tables(0).Rows(0).Item(2)
                    saleflexentry.DATETIMEPIKERreg.Text = dtsale.Tables(0).Rows(0).Item(3)
                    saleflexentry.txttime.Text = dtsale.Tables(0).Rows(0).Item(4)
                    saleflexentry.txtname.Text = dtsale.Tables(0).Rows(0).Item(5)
                    saleflexentry.txtaddress1.Text = dtsale.Tables(0).Rows(0).Item(6)
                    saleflexentry.txtaddress2.Text = dtsale.Tables(0).Rows(0).Item(7)
                    saleflexentry.txtmobno.Text = dtsale.Tables(0).Rows(0).Item(8)
                    saleflexentry.cmbframinggstper.Text = dtsale.Tables(0).Rows(0).Item(9)
                    saleflexentry.txtnotes.Text = dtsale.Tables(0).Rows(0).Item(10)
                    saleflexentry.txtamt.Text = dtsale.Tables(0).Rows(0).Item(11)
                    saleflexentry.txtdis.Text = dtsale.Tables(0).Rows(0).Item(12)
                    saleflexentry.txttax.Text = dtsale.Tables(0).Rows(0).Item(13)
                    saleflexentry.txtadj.Text = dtsale.Tables(0).Rows(0).Item(14)
                    saleflexentry.txtfrieghtamt.Text = dtsale.Tables(0).Rows(0).Item(15)
                    saleflexentry.txtcashdisper.Text = dtsale.Tables(0).Rows(0).Item(16)
                    saleflexentry.txtcashdisamt.Text = dtsale.Tables(0).Rows(0).Item(17)
                    saleflexentry.txtrounded.Text = dtsale.Tables(0).Rows(0).Item(18)
                    saleflexentry.txtnetamt.Text = dtsale.Tables(0).Rows(0).Item(19)
                    saleflexentry.txtreceiveamt.Text = dtsale.Tables(0).Rows(0).Item(20)
                    saleflexentry.cmbinvmode.Text = dtsale.Tables(0).Rows(0).Item(21)

                    saleflexentry.txttranportname.Text = dtsale.Tables(0).Rows(0).Item(22)
                    saleflexentry.txtvehicalno.Text = dtsale.Tables(0).Rows(0).Item(23)
                    saleflexentry.txtewaybillno.Text = dtsale.Tables(0).Rows(0).Item(24)
                    saleflexentry.cmbframinggstper.Text = dtsale.Tables(0).Rows(0).Item(25)

                    saleflexentry.txtorderno.Text = dtsale.Tables(0).Rows(0).Item(26)

                    saleflexentry.txtchallanno.Text = dtsale.Tables(0).Rows(0).Item(29)
                    saleflexentry.txtroadpermitno.Text = dtsale.Tables(0).Rows(0).Item(31)
                    saleflexentry.txtdispatchdocno.Text = dtsale.Tables(0).Rows(0).Item(32)
                    saleflexentry.txtdispatchthrough.Text = dtsale.Tables(0).Rows(0).Item(33)
                    saleflexentry.txtdestination.Text = dtsale.Tables(0).Rows(0).Item(34)
                    saleflexentry.txttermofdelivery.Text = dtsale.Tables(0).Rows(0).Item(35)
                    ' The flex form's item grid is named DataGridView1itemsale; it is cleared so
                    ' rows from an earlier voucher do not carry over.
                    saleflexentry.DataGridView1itemsale.Rows.Clear()
                    cmd = New OleDbCommand("select * from saleentryflexdetail where entryno=" & Val(DataGridView1.CurrentRow.Cells(7).Value) & "", cnt)
                    reader = cmd.ExecuteReader()
                    Do While reader.Read() = True

                        ' Same column mapping as the SALE-W detail, except that grid columns 21
                        ' and 22 take reader(29) and reader(30) instead of zeros, and column 27
                        ' takes reader(31).
                        saleflexentry.DataGridView1itemsale.Rows.Add(New Object() {reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), reader(29), reader(30), reader(0), reader(25), reader(27), reader(28), reader(31), reader(24)})


                    Loop
                    reader.Close()

                    ' The form becomes owned and visible only after the load, and then it is
                    ' switched to update mode.
                    AddOwnedForm(saleflexentry)
                    saleflexentry.Show()
                    saleflexentry.Button1.Hide()
                    saleflexentry.Label17.Text = "Update"
                    saleflexentry.Button2.Show()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If

            ' Wholesale estimates mirror the SALE-W branch, reading from their own header and
            ' detail tables. The header copy stops at column 21, with no transport fields.
            If DataGridView1.CurrentRow.Cells(1).Value = "SALE-WE" Then
                AddOwnedForm(saleentrywhoest)
                saleentrywhoest.Show()

                Try
                    Dim dtstae As DataSet = New DataSet
                    Dim qrysae As String
                    ' The header comes from saleentrywhoest. The SALE-WEO branch below reads this
                    ' same table into a different form.
                    qrysae = "select * from saleentrywhoest where entryno=" & Val(DataGridView1.CurrentRow.Cells(7).Value) & ""
                    Dim dasae As OleDbDataAdapter = New OleDbDataAdapter(qrysae, cnt)
                    Dim cbsae As OleDbCommandBuilder = New OleDbCommandBuilder(dasae)
                    dasae.Fill(dtstae, "saleentrywhoest")
                    saleentrywhoest.txtentryno.Text = dtstae.Tables(0).Rows(0).Item(0)
                    saleentrywhoest.txtinvno.Text = dtstae.Tables(0).Rows(0).Item(0)
                    saleentrywhoest.txtseries.Text = dtstae.Tables(0).Rows(0).Item(2)
                    saleentrywhoest.DATETIMEPIKERreg.Text = dtstae.Tables(0).Rows(0).Item(3)
                    saleentrywhoest.txttime.Text = dtstae.Tables(0).Rows(0).Item(4)
                    saleentrywhoest.txtname.Text = dtstae.Tables(0).Rows(0).Item(5)
                    saleentrywhoest.txtaddress1.Text = dtstae.Tables(0).Rows(0).Item(6)
                    saleentrywhoest.txtaddress2.Text = dtstae.Tables(0).Rows(0).Item(7)
                    saleentrywhoest.txtmobno.Text = dtstae.Tables(0).Rows(0).Item(8)
                    saleentrywhoest.cmbrefby.Text = dtstae.Tables(0).Rows(0).Item(9)
                    saleentrywhoest.txtnotes.Text = dtstae.Tables(0).Rows(0).Item(10)
                    saleentrywhoest.txtamt.Text = dtstae.Tables(0).Rows(0).Item(11)
                    saleentrywhoest.txtdis.Text = dtstae.Tables(0).Rows(0).Item(12)
                    saleentrywhoest.txttax.Text = dtstae.Tables(0).Rows(0).Item(13)
                    saleentrywhoest.txtadj.Text = dtstae.Tables(0).Rows(0).Item(14)
                    saleentrywhoest.txtfrieghtamt.Text = dtstae.Tables(0).Rows(0).Item(15)
                    saleentrywhoest.txtcashdisper.Text = dtstae.Tables(0).Rows(0).Item(16)
                    saleentrywhoest.txtcashdisamt.Text = dtstae.Tables(0).Rows(0).Item(17)
                    saleentrywhoest.txtrounded.Text = dtstae.Tables(0).Rows(0).Item(18)
                    saleentrywhoest.txtnetamt.Text = dtstae.Tables(0).Rows(0).Item(19)
                    saleentrywhoest.txtreceiveamt.Text = dtstae.Tables(0).Rows(0).Item(20)
                    saleentrywhoest.cmbinvmode.Text = dtstae.Tables(0).Rows(0).Item(21)
                    saleentrywhoest.DataGridView1.Rows.Clear()
                    ' The detail table here is salewholsaleestmatedetail. It is not ordered, so
                    ' rows appear in the order the provider returns them.
                    cmd = New OleDbCommand("select * from salewholsaleestmatedetail where entryno=" & Val(DataGridView1.CurrentRow.Cells(7).Value) & "", cnt)
                    reader = cmd.ExecuteReader()
                    Do While reader.Read() = True

                        ' Identical mapping to the SALE-W detail, including the two zero columns
                        ' at grid positions 21 and 22.
                        saleentrywhoest.DataGridView1.Rows.Add(New Object() {reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), 0, 0, reader(0), reader(25), reader(27), reader(28), reader(29), reader(24)})


                    Loop
                    reader.Close()
                    ' This form's update button is named btnupdate rather than Button2, unlike the
                    ' other sale forms.
                    saleentrywhoest.Button1.Hide()
                    saleentrywhoest.btnupdate.Show()
                    saleentrywhoest.Label17.Text = "Update"
                Catch ex As Exception
                    MsgBox(ex.Message)

                End Try

            End If

            ' SALE-WEO opens the same estimate data as SALE-WE in the POS-style form
            ' estimateoutwhosalepos. It loads the item grid first and the header second, each in
            ' its own Try block. The form is shown and switched to update mode before any data is
            ' loaded, with save and delete hidden.
            If DataGridView1.CurrentRow.Cells(1).Value = "SALE-WEO" Then
                AddOwnedForm(estimateoutwhosalepos)
                estimateoutwhosalepos.Show()
                estimateoutwhosalepos.btnsave.Hide()
                estimateoutwhosalepos.btnupdate.Show()
                estimateoutwhosalepos.btndel.Hide()
                estimateoutwhosalepos.lblupdate.Text = "UPDATE"
                Try
                    estimateoutwhosalepos.DataGridView1sale.Rows.Clear()
                    ' This query names its columns, so reader ordinals 0 to 16 follow the select
                    ' list rather than the table layout. "order by ascno asc" keeps the items in
                    ' their entry sequence.
                    cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,amount,totaldis,onamt,gstamt,netamt,itemnotes,salefree,expirydate,seriesname from salewholsaleestmatedetail where entryno=" & Val(DataGridView1.CurrentRow.Cells(7).Value) & " order by ascno asc", cnt)
                    reader = cmd.ExecuteReader()
                    Do While reader.Read() = True

                        ' Values 0 to 14 go straight across to grid columns 0 to 14. A literal 0
                        ' fills grid column 15, and expirydate and seriesname go to columns 16 and
                        ' 17, for 18 values in all.
                        estimateoutwhosalepos.DataGridView1sale.Rows.Add(New Object() {reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), 0, reader(15), reader(16)})


                    Loop
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)

                End Try
                ' The item count is set after the first Try block even if it failed, so it then
                ' shows however many rows were added before the error.
                estimateoutwhosalepos.lblnoofitem.Text = estimateoutwhosalepos.DataGridView1sale.Rows.Count

                ' mail master
                Try

                    ' The header load has an empty Catch. A missing header row or a bad column
                    ' leaves the header boxes as they were, with no message, while the grid loaded
                    ' above stays filled.
                    Dim dt As DataSet = New DataSet
                    Dim qry As String
                    qry = "select * from saleentrywhoest where entryno=" & Val(DataGridView1.CurrentRow.Cells(7).Value) & ""
                    Dim da As OleDbDataAdapter = New OleDbDataAdapter(qry, cnt)
                    Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
                    da.Fill(dt, "saleentrywhoest")
                    estimateoutwhosalepos.txtentryno.Text = dt.Tables(0).Rows(0).Item(0)
                    ' txtinvno takes the raw value of ledger cell 7, not the Val result used in
                    ' the query and not a header column.
                    estimateoutwhosalepos.txtinvno.Text = DataGridView1.CurrentRow.Cells(7).Value
                    estimateoutwhosalepos.txtseries.Text = dt.Tables(0).Rows(0).Item(2)

                    estimateoutwhosalepos.DateTimePicker3entry.Text = dt.Tables(0).Rows(0).Item(3)
                    estimateoutwhosalepos.txttime.Text = dt.Tables(0).Rows(0).Item(4)
                    estimateoutwhosalepos.txtname.Text = dt.Tables(0).Rows(0).Item(5)
                    estimateoutwhosalepos.txtaddress1.Text = dt.Tables(0).Rows(0).Item(6)
                    estimateoutwhosalepos.txtaddress2.Text = dt.Tables(0).Rows(0).Item(7)
                    estimateoutwhosalepos.txtmobileno.Text = dt.Tables(0).Rows(0).Item(8)
                    estimateoutwhosalepos.txtamountfooter.Text = dt.Tables(0).Rows(0).Item(11)
                    estimateoutwhosalepos.txtdisfooter.Text = dt.Tables(0).Rows(0).Item(12)
                    estimateoutwhosalepos.txttaxamtfooter.Text = dt.Tables(0).Rows(0).Item(13)
                    estimateoutwhosalepos.txtaddless.Text = dt.Tables(0).Rows(0).Item(14)
                    estimateoutwhosalepos.txtrounded.Text = dt.Tables(0).Rows(0).Item(18)
                    estimateoutwhosalepos.txtnetamt.Text = dt.Tables(0).Rows(0).Item(19)

                    estimateoutwhosalepos.cmbbilltype.Text = dt.Tables(0).Rows(0).Item(21)
                    ' Columns 36 to 39 hold the online amount, online payment type, cash amount
                    ' and ship-to text, so the header table must have at least 40 columns for this
                    ' branch.
                    estimateoutwhosalepos.txtonline.Text = dt.Tables(0).Rows(0).Item(36)
                    estimateoutwhosalepos.cmbonlinetype.Text = dt.Tables(0).Rows(0).Item(37)
                    estimateoutwhosalepos.txtcash.Text = dt.Tables(0).Rows(0).Item(38)

                    estimateoutwhosalepos.RichTextBox2shipto.Text = dt.Tables(0).Rows(0).Item(39)

                    ' reader was already closed after the item loop, so this call does not change
                    ' which reader is open.
                    reader.Close()
                Catch ex As Exception

                End Try
            End If

            ' SALE-POS opens the same wholesale sale tables as SALE-W, saleentrywho and
            ' salewhosaledetail, but in the POS-style form salewhosalepos. The steps and column
            ' mapping are the same as in the SALE-WEO branch above.
            If DataGridView1.CurrentRow.Cells(1).Value = "SALE-POS" Then
                AddOwnedForm(salewhosalepos)
                salewhosalepos.Show()
                salewhosalepos.btnsave.Hide()
                salewhosalepos.btnupdate.Show()
                salewhosalepos.btndel.Hide()
                salewhosalepos.lblupdate.Text = "UPDATE"
                Try
                    salewhosalepos.DataGridView1sale.Rows.Clear()
                    ' Same named column list and ascno ordering as the SALE-WEO item query,
                    ' reading the wholesale sale detail table.
                    cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,amount,totaldis,onamt,gstamt,netamt,itemnotes,salefree,expirydate,seriesname from salewhosaledetail where entryno=" & Val(DataGridView1.CurrentRow.Cells(7).Value) & " order by ascno asc", cnt)
                    reader = cmd.ExecuteReader()
                    Do While reader.Read() = True

                        ' Same 18-value mapping as the SALE-WEO grid, with the literal 0 at grid
                        ' column 15.
                        salewhosalepos.DataGridView1sale.Rows.Add(New Object() {reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), 0, reader(15), reader(16)})


                    Loop
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)

                End Try
                ' The item count is taken from the grid after the item load, whether or not that
                ' load completed.
                salewhosalepos.lblnoofitem.Text = salewhosalepos.DataGridView1sale.Rows.Count

                ' mail master
                Try

                    Dim dt As DataSet = New DataSet
                    Dim qry As String
                    ' The header query reads the same row as the SALE-W branch. Any failure from
                    ' here on is dropped by the empty Catch below.
                    qry = "select * from saleentrywho where entryno=" & Val(DataGridView1.CurrentRow.Cells(7).Value) & ""
                    Dim da As OleDbDataAdapter = New OleDbDataAdapter(qry, cnt)
                    Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
                    da.Fill(dt, "saleentrywho")
                    salewhosalepos.txtentryno.Text = dt.Tables(0).Rows(0).Item(0)
                    ' As in the estimate POS branch, the invoice number box shows the ledger's
                    ' cell 7 value as it is.
                    salewhosalepos.txtinvno.Text = DataGridView1.CurrentRow.Cells(7).Value
                    salewhosalepos.txtseries.Text = dt.Tables(0).Rows(0).Item(2)

                    salewhosalepos.DateTimePicker3entry.Text = dt.Tables(0).Rows(0).Item(3)
                    salewhosalepos.txttime.Text = dt.Tables(0).Rows(0).Item(4)
                    salewhosalepos.txtname.Text = dt.Tables(0).Rows(0).Item(5)
                    salewhosalepos.txtaddress1.Text = dt.Tables(0).Rows(0).Item(6)
                    salewhosalepos.txtaddress2.Text = dt.Tables(0).Rows(0).Item(7)
                    salewhosalepos.txtmobileno.Text = dt.Tables(0).Rows(0).Item(8)
                    salewhosalepos.txtamountfooter.Text = dt.Tables(0).Rows(0).Item(11)
                    salewhosalepos.txtdisfooter.Text = dt.Tables(0).Rows(0).Item(12)
                    salewhosalepos.txttaxamtfooter.Text = dt.Tables(0).Rows(0).Item(13)
                    salewhosalepos.txtaddless.Text = dt.Tables(0).Rows(0).Item(14)
                    salewhosalepos.txtrounded.Text = dt.Tables(0).Rows(0).Item(18)
                    salewhosalepos.txtnetamt.Text = dt.Tables(0).Rows(0).Item(19)

                    salewhosalepos.cmbbilltype.Text = dt.Tables(0).Rows(0).Item(21)
                    ' The online amount, online type and cash come from header columns 36 to 38,
                    ' and the ship-to text from column 39.
                    salewhosalepos.txtonline.Text = dt.Tables(0).Rows(0).Item(36)
                    salewhosalepos.cmbonlinetype.Text = dt.Tables(0).Rows(0).Item(37)
                    salewhosalepos.txtcash.Text = dt.Tables(0).Rows(0).Item(38)

                    salewhosalepos.RichTextBox2shipto.Text = dt.Tables(0).Rows(0).Item(39)

                    reader.Close()
                Catch ex As Exception

                End Try
            End If

            ' Credit notes are shown before loading, like the SALE-W branch. Their header copy
            ' ends at column 21, which fills ComboBox1.
            If DataGridView1.CurrentRow.Cells(1).Value = "CN" Then ''credit note entry

                AddOwnedForm(creditnoteentry)
                creditnoteentry.Show()
                Try
                    Dim dtcn As DataSet = New DataSet
                    Dim qrycn As String
                    ' The credit note header and detail are both keyed by the same Val of cell 7.
                    qrycn = "select * from creditnoteentry where entryno=" & Val(DataGridView1.CurrentRow.Cells(7).Value) & ""
                    Dim dacn As OleDbDataAdapter = New OleDbDataAdapter(qrycn, cnt)
                    Dim cbcn As OleDbCommandBuilder = New OleDbCommandBuilder(dacn)
                    dacn.Fill(dtcn, "creditnoteentry")

                    creditnoteentry.txtentryno.Text = dtcn.Tables(0).Rows(0).Item(0)
                    creditnoteentry.txtinvnoauoto.Text = dtcn.Tables(0).Rows(0).Item(0)
                    creditnoteentry.txtseriesinvnomanual.Text = dtcn.Tables(0).Rows(0).Item(2)
                    creditnoteentry.DATETIMEPIKERreg.Text = dtcn.Tables(0).Rows(0).Item(3)
                    creditnoteentry.txttime.Text = dtcn.Tables(0).Rows(0).Item(4)
                    creditnoteentry.txtname.Text = dtcn.Tables(0).Rows(0).Item(5)
                    creditnoteentry.txtaddress1.Text = dtcn.Tables(0).Rows(0).Item(6)
                    creditnoteentry.txtaddress2.Text = dtcn.Tables(0).Rows(0).Item(7)
                    creditnoteentry.txtmobno.Text = dtcn.Tables(0).Rows(0).Item(8)
                    creditnoteentry.cmbrefby.Text = dtcn.Tables(0).Rows(0).Item(9)
                    creditnoteentry.txtnotes.Text = dtcn.Tables(0).Rows(0).Item(10)
                    creditnoteentry.txtamt.Text = dtcn.Tables(0).Rows(0).Item(11)
                    creditnoteentry.txtdis.Text = dtcn.Tables(0).Rows(0).Item(12)
                    creditnoteentry.txttax.Text = dtcn.Tables(0).Rows(0).Item(13)
                    creditnoteentry.txtadj.Text = dtcn.Tables(0).Rows(0).Item(14)
                    creditnoteentry.txtfrieghtamt.Text = dtcn.Tables(0).Rows(0).Item(15)
                    creditnoteentry.txtcashdisper.Text = dtcn.Tables(0).Rows(0).Item(16)
                    creditnoteentry.txtcashdisamt.Text = dtcn.Tables(0).Rows(0).Item(17)
                    creditnoteentry.txtrounded.Text = dtcn.Tables(0).Rows(0).Item(18)
                    creditnoteentry.txtnetamt.Text = dtcn.Tables(0).Rows(0).Item(19)
                    creditnoteentry.txtreceiveamt.Text = dtcn.Tables(0).Rows(0).Item(20)
                    creditnoteentry.ComboBox1.Text = dtcn.Tables(0).Rows(0).Item(21)

                    creditnoteentry.DataGridView1itemsale.Rows.Clear()
                    cmd = New OleDbCommand("select * from creditnotedetail where entryno=" & Val(DataGridView1.CurrentRow.Cells(7).Value) & "", cnt)
                    reader = cmd.ExecuteReader()
                    Do While reader.Read() = True

                        ' This follows the SALE-W mapping with zeros at grid columns 21 and 22.
                        ' The last grid column takes reader(31) instead of reader(29).
                        creditnoteentry.DataGridView1itemsale.Rows.Add(New Object() {reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), 0, 0, reader(0), reader(25), reader(27), reader(28), reader(29), reader(31)})


                    Loop
                    reader.Close()

                    creditnoteentry.Button1save.Hide()
                    creditnoteentry.Button2update.Show()
                    creditnoteentry.Label17.Text = "Update"

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If

            ' Purchases are loaded first and shown afterward. Column 2 holds the party's invoice
            ' number, which goes into txtinvnoparty rather than a series box.
            If DataGridView1.CurrentRow.Cells(1).Value = "PUR" Then ''purchase entry
                Try
                    Dim dtpur As DataSet = New DataSet
                    Dim qrypur As String
                    qrypur = "select * from purchaseentry where entryno=" & Val(DataGridView1.CurrentRow.Cells(7).Value) & ""
                    Dim dapur As OleDbDataAdapter = New OleDbDataAdapter(qrypur, cnt)
                    Dim cbpur As OleDbCommandBuilder = New OleDbCommandBuilder(dapur)
                    dapur.Fill(dtpur, "purchaseentry")

                    ' txtentryno and txtinvnoauoto are both filled from header column 0.
                    purchaseentry.txtentryno.Text = dtpur.Tables(0).Rows(0).Item(0)
                    purchaseentry.txtinvnoauoto.Text = dtpur.Tables(0).Rows(0).Item(0)
                    purchaseentry.txtinvnoparty.Text = dtpur.Tables(0).Rows(0).Item(2)
                    purchaseentry.DATETIMEPIKERreg.Text = dtpur.Tables(0).Rows(0).Item(3)
                    purchaseentry.txttime.Text = dtpur.Tables(0).Rows(0).Item(4)
                    purchaseentry.txtname.Text = dtpur.Tables(0).Rows(0).Item(5)
                    purchaseentry.txtaddress1.Text = dtpur.Tables(0).Rows(0).Item(6)
                    purchaseentry.txtaddress2.Text = dtpur.Tables(0).Rows(0).Item(7)
                    purchaseentry.txtmobno.Text = dtpur.Tables(0).Rows(0).Item(8)
                    purchaseentry.cmbrefby.Text = dtpur.Tables(0).Rows(0).Item(9)
                    purchaseentry.txtnotes.Text = dtpur.Tables(0).Rows(0).Item(10)
                    purchaseentry.txtamt.Text = dtpur.Tables(0).Rows(0).Item(11)
                    purchaseentry.txtdis.Text = dtpur.Tables(0).Rows(0).Item(12)
                    purchaseentry.txttax.Text = dtpur.Tables(0).Rows(0).Item(13)
                    purchaseentry.txtadj.Text = dtpur.Tables(0).Rows(0).Item(14)
                    purchaseentry.txtfrieghtamt.Text = dtpur.Tables(0).Rows(0).Item(15)
                    purchaseentry.txtcashdisper.Text = dtpur.Tables(0).Rows(0).Item(16)
                    purchaseentry.txtcashdisamt.Text = dtpur.Tables(0).Rows(0).Item(17)
                    purchaseentry.txtrounded.Text = dtpur.Tables(0).Rows(0).Item(18)
                    purchaseentry.txtnetamt.Text = dtpur.Tables(0).Rows(0).Item(19)
                    purchaseentry.txtreceiveamt.Text = dtpur.Tables(0).Rows(0).Item(20)
                    purchaseentry.cmbinvmode.Text = dtpur.Tables(0).Rows(0).Item(21)
                    purchaseentry.DataGridView1.Rows.Clear()
                    cmd = New OleDbCommand("select * from purchaseentrydetail where entryno=" & Val(DataGridView1.CurrentRow.Cells(7).Value) & "", cnt)
                    reader = cmd.ExecuteReader()
                    Do While reader.Read() = True

                        ' This array has 28 values: grid columns 21 and 22 take reader(29) and
                        ' reader(30), and the last column takes reader(31). The purchase grid's
                        ' column order has to match this list.
                        purchaseentry.DataGridView1.Rows.Add(New Object() {reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), reader(29), reader(30), reader(0), reader(25), reader(27), reader(28), reader(31)})

                    Loop
                    reader.Close()

                    ' The form is shown only after both loads, then switched to update mode.
                    purchaseentry.Show()
                    purchaseentry.Button1.Hide()
                    purchaseentry.Button2.Show()
                    purchaseentry.Label17.Text = "Update"

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            ' Purchase estimates follow the PUR branch but use their own header and detail tables,
            ' and this form's buttons are named Button1save and Button2update.
            If DataGridView1.CurrentRow.Cells(1).Value = "PUR-EST" Then ''purchase entry estimate
                Try
                    Dim dtpur As DataSet = New DataSet
                    Dim qrypur As String
                    qrypur = "select * from purchaseentryestimate where entryno=" & Val(DataGridView1.CurrentRow.Cells(7).Value) & ""
                    Dim dapur As OleDbDataAdapter = New OleDbDataAdapter(qrypur, cnt)
                    Dim cbpur As OleDbCommandBuilder = New OleDbCommandBuilder(dapur)
                    dapur.Fill(dtpur, "purchaseentryestimate")

                    purchaseentryestimate.txtentryno.Text = dtpur.Tables(0).Rows(0).Item(0)
                    purchaseentryestimate.txtinvnoauoto.Text = dtpur.Tables(0).Rows(0).Item(0)
                    purchaseentryestimate.txtinvnoparty.Text = dtpur.Tables(0).Rows(0).Item(2)
                    purchaseentryestimate.DATETIMEPIKERreg.Text = dtpur.Tables(0).Rows(0).Item(3)
                    purchaseentryestimate.txttime.Text = dtpur.Tables(0).Rows(0).Item(4)
                    purchaseentryestimate.txtname.Text = dtpur.Tables(0).Rows(0).Item(5)
                    purchaseentryestimate.txtaddress1.Text = dtpur.Tables(0).Rows(0).Item(6)
                    purchaseentryestimate.txtaddress2.Text = dtpur.Tables(0).Rows(0).Item(7)
                    purchaseentryestimate.txtmobno.Text = dtpur.Tables(0).Rows(0).Item(8)
                    purchaseentryestimate.cmbrefby.Text = dtpur.Tables(0).Rows(0).Item(9)
                    purchaseentryestimate.txtnotes.Text = dtpur.Tables(0).Rows(0).Item(10)
                    purchaseentryestimate.txtamt.Text = dtpur.Tables(0).Rows(0).Item(11)
                    purchaseentryestimate.txtdis.Text = dtpur.Tables(0).Rows(0).Item(12)
                    purchaseentryestimate.txttax.Text = dtpur.Tables(0).Rows(0).Item(13)
                    purchaseentryestimate.txtadj.Text = dtpur.Tables(0).Rows(0).Item(14)
                    purchaseentryestimate.txtfrieghtamt.Text = dtpur.Tables(0).Rows(0).Item(15)
                    purchaseentryestimate.txtcashdisper.Text = dtpur.Tables(0).Rows(0).Item(16)
                    purchaseentryestimate.txtcashdisamt.Text = dtpur.Tables(0).Rows(0).Item(17)
                    purchaseentryestimate.txtrounded.Text = dtpur.Tables(0).Rows(0).Item(18)
                    purchaseentryestimate.txtnetamt.Text = dtpur.Tables(0).Rows(0).Item(19)
                    purchaseentryestimate.txtreceiveamt.Text = dtpur.Tables(0).Rows(0).Item(20)
                    purchaseentryestimate.cmbinvmode.Text = dtpur.Tables(0).Rows(0).Item(21)
                    purchaseentryestimate.DataGridView1.Rows.Clear()
                    cmd = New OleDbCommand("select * from purchaseentrydetailest where entryno=" & Val(DataGridView1.CurrentRow.Cells(7).Value) & "", cnt)
                    reader = cmd.ExecuteReader()
                    Do While reader.Read() = True

                        ' Same 28-value layout as the purchase detail, but grid columns 21 and 22
                        ' get literal zeros instead of reader(29) and reader(30).
                        purchaseentryestimate.DataGridView1.Rows.Add(New Object() {reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), 0, 0, reader(0), reader(25), reader(27), reader(28), reader(31)})

                    Loop
                    reader.Close()
                    purchaseentryestimate.Show()
                    purchaseentryestimate.Button1save.Hide()
                    purchaseentryestimate.Button2update.Show()
                    purchaseentryestimate.Label17.Text = "Update"

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If

            ' Debit notes are recognised by the type code "DEBIT NOTE" in column 1, as every other
            ' branch tests its own.
            If DataGridView1.CurrentRow.Cells(1).Value = "DEBIT NOTE" Then ''debitnote entry

                Try
                    Dim dtdn As DataSet = New DataSet
                    Dim qrydn As String
                    ' The debit note header and detail are keyed by the Val of cell 7 like every
                    ' other branch. The form is shown only after both loads.
                    qrydn = "select * from debitnoteentry where entryno=" & Val(DataGridView1.CurrentRow.Cells(7).Value) & ""
                    Dim dadn As OleDbDataAdapter = New OleDbDataAdapter(qrydn, cnt)
                    Dim cbdn As OleDbCommandBuilder = New OleDbCommandBuilder(dadn)
                    dadn.Fill(dtdn, "debitnoteentry")

                    debitnoteentry.txtentryno.Text = dtdn.Tables(0).Rows(0).Item(0)
                    debitnoteentry.txtinvnoauoto.Text = dtdn.Tables(0).Rows(0).Item(0)
                    debitnoteentry.txtseriesinvnomanual.Text = dtdn.Tables(0).Rows(0).Item(2)
                    debitnoteentry.DATETIMEPIKERreg.Text = dtdn.Tables(0).Rows(0).Item(3)
                    debitnoteentry.txttime.Text = dtdn.Tables(0).Rows(0).Item(4)
                    debitnoteentry.txtname.Text = dtdn.Tables(0).Rows(0).Item(5)
                    debitnoteentry.txtaddress1.Text = dtdn.Tables(0).Rows(0).Item(6)
                    debitnoteentry.txtaddress2.Text = dtdn.Tables(0).Rows(0).Item(7)
                    debitnoteentry.txtmobno.Text = dtdn.Tables(0).Rows(0).Item(8)
                    debitnoteentry.cmbrefby.Text = dtdn.Tables(0).Rows(0).Item(9)
                    debitnoteentry.txtnotes.Text = dtdn.Tables(0).Rows(0).Item(10)
                    debitnoteentry.txtamt.Text = dtdn.Tables(0).Rows(0).Item(11)
                    debitnoteentry.txtdis.Text = dtdn.Tables(0).Rows(0).Item(12)
                    debitnoteentry.txttax.Text = dtdn.Tables(0).Rows(0).Item(13)
                    debitnoteentry.txtadj.Text = dtdn.Tables(0).Rows(0).Item(14)
                    debitnoteentry.txtfrieghtamt.Text = dtdn.Tables(0).Rows(0).Item(15)
                    debitnoteentry.txtcashdisper.Text = dtdn.Tables(0).Rows(0).Item(16)
                    debitnoteentry.txtcashdisamt.Text = dtdn.Tables(0).Rows(0).Item(17)
                    debitnoteentry.txtrounded.Text = dtdn.Tables(0).Rows(0).Item(18)
                    debitnoteentry.txtnetamt.Text = dtdn.Tables(0).Rows(0).Item(19)
                    debitnoteentry.txtreceiveamt.Text = dtdn.Tables(0).Rows(0).Item(20)
                    debitnoteentry.ComboBox1.Text = dtdn.Tables(0).Rows(0).Item(21)
                    debitnoteentry.DataGridView1debitnoteitemdetail.Rows.Clear()
                    cmd = New OleDbCommand("select * from debitnoteentrydetail where entryno=" & Val(DataGridView1.CurrentRow.Cells(7).Value) & "", cnt)
                    reader = cmd.ExecuteReader()
                    Do While reader.Read() = True

                        ' Same 28-value layout as the purchase estimate detail, with zeros at grid
                        ' columns 21 and 22 and reader(31) in the last column.
                        debitnoteentry.DataGridView1debitnoteitemdetail.Rows.Add(New Object() {reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), 0, 0, reader(0), reader(25), reader(27), reader(28), reader(31)})


                    Loop
                    reader.Close()
                    ' Showing the form comes after the grid is filled; then its save button is
                    ' hidden and its update button shown.
                    debitnoteentry.Show()
                    debitnoteentry.Button1.Hide()
                    debitnoteentry.Button2.Show()
                    debitnoteentry.Label17.Text = "Update"


                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If

            ' This second SALE-W test runs after every other branch. It overwrites the receive box
            ' again and computes the dues from the net and received amounts the first SALE-W block
            ' loaded.
            If DataGridView1.CurrentRow.Cells(1).Value = "SALE-W" Then

                ' recamt holds the value read from header column 20 in the first SALE-W block. If
                ' that load threw before reaching it, recamt holds whatever it held before this
                ' key press.
                saleentrywho.txtreceiveamt.Text = recamt
                saleentrywho.Label68.Show()
                ' Dues are net minus received, both parsed with Val. For example, a net of "1500"
                ' and a receive of "1000" show "Dues Amt : 500". An empty box counts as 0.
                saleentrywho.Label68.Text = "Dues Amt : " & Val(saleentrywho.txtnetamt.Text) - Val(saleentrywho.txtreceiveamt.Text)
            End If


        End If


    End Sub
End Class
