' Recomputes stored stock balances for each product batch, and optionally every account balance,
' by summing rows from the purchase, sale, return, breakage and POS tables through the OleDb
' connection cnt. Load removes duplicate rows from productlistforstock, fills the batch grid
' DataGridView4openigstock, reads flags from salessetup and lists the accounts. Button1 may first
' run accountverifyon, then works out each grid batch's totalstock as inflow minus outflow and
' rolls the per-product totals into productname. Button3 does the same for the single batch named
' in lblbatchno and lblproductname, rolling up DataGridView1casestock instead. Every query shares
' the cmd and reader pair, so each reader is closed before the next command runs.
Imports System.Data.OleDb
Public Class veryficitionaccountandstockcurrent
    Dim faston As Decimal
    ''' <summary>
    ''' softwaretype picks the opening-stock formula in both buttons: 1 adds loose opening units to
    ''' packs times pack2. pack2item holds the pack2 read from productname and turns opening pack
    ''' counts into loose units.
    ''' </summary>
    Dim softwaretype As Decimal, pack2item As Decimal
    ''' <summary>
    ''' Per-batch totals of units coming in and going out; their difference is what gets stored as
    ''' stockentry.totalstock.
    ''' </summary>
    Dim inqty, outqty As Integer
    ''' <summary>
    ''' Working values for accountverifyon. As class fields, opdr and opcr keep the previous
    ''' account's figures when the next account's oppdr is null, because that branch assigns
    ''' nothing.
    ''' </summary>
    Dim opdr, opcr, opbalance, cramt, dramt, balance As Decimal
    ''' <summary>
    ''' Runs once when the form opens: deduplicates productlistforstock, loads the batch grid and
    ''' the setup flags, then lists the accounts with their balance column set to zero.
    ''' </summary>
    Private Sub veryficitionaccountandstock_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try


            ' Drops any leftover sno column, and the empty catch ignores the error when it does
            ' not exist, so the add below always starts from a fresh autonumber sequence.
            cmd = New OleDbCommand("alter table productlistforstock drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try


            ' A temporary autonumber column gives each row a distinct sno, so rows that are
            ' otherwise identical can be told apart and all but one removed.
            cmd = New OleDbCommand("alter table productlistforstock add  column sno autoincrement", cnt)
            cmd.ExecuteNonQuery()
            ' Keeps the row with the lowest sno in each group sharing productname, batchno,
            ' entrydate, billtype and entryno and deletes the rest. For example, three matching
            ' rows numbered 4, 7 and 9 leave only 4. The inner query is wrapped as a derived table
            ' (temp_tab) before NOT IN reads it.
            cmd = New OleDbCommand("delete from productlistforstock where sno not in( SELECT * FROM(select min(sno) from productlistforstock group by productname,batchno,entrydate,billtype,entryno) AS temp_tab)", cnt)
            cmd.ExecuteNonQuery()
            ' Removes the helper column again so the table is back to its earlier columns once
            ' deduplication is done.
            cmd = New OleDbCommand("alter table productlistforstock drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Qty roll-up is on by default. The salessetup loop below also sets it for every setup row
        ' it reads.
        chkqtycal.Checked = True
        ' These labels act as progress markers that the buttons show step by step, so they start
        ' hidden.
        Label1.Hide()
        Label2.Hide()
        Label3.Hide()
        Label4.Hide()

        picwatch1.Hide()
        Try
            DataGridView4openigstock.Rows.Clear()
            ' Fills the batch grid, keyed by batchno in cell 2 and productname in cell 7, with
            ' pack2 in cell 5. The literal zeros reserve cell 3 for the per-product stock total
            ' and cell 4 for the carton-loose text. Both ends of BETWEEN use DateTimePicker1from,
            ' so only entrydate values on that one day qualify. DISTINCT collapses the repeats the
            ' three-table join would produce.
            cmd = New OleDbCommand("select distinct 0,0,sd.batchno,0,0,p.pack2,0,sd.productname from stockentry s,productname p,productlistforstock sd where p.productname=s.productname and sd.productname=s.productname and sd.entrydate between #" + DateTimePicker1from.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1from.Value.ToString("MM-dd-yyyy") + "#", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView4openigstock.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
            End While
            reader.Close()
            softwaretype = 0
            ' posstockmaintain = 1 turns on subtraction of POS sales. showsaletype "R" turns on
            ' the carton-loose text. Each setup row read overwrites the checkbox states and the
            ' softwaretype set by the one before it.
            cmd = New OleDbCommand("select posstockmaintain,showsaletype from salessetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If reader.Item(0) = 1 Then
                    chkposstock.Checked = True
                Else
                    chkposstock.Checked = False
                End If
                If (reader.Item(1) = "R") Then
                    softwaretype = 1
                    ckhqtyloosestock.Checked = True
                    chkqtycal.Checked = True
                End If
                If (reader.Item(1) <> "R") Then
                    softwaretype = 1
                    ckhqtyloosestock.Checked = False
                    chkqtycal.Checked = True
                End If
            End While
            reader.Close()
            DataGridView1.Rows.Clear()
            ' Lists every account except the one named '0'. The sixth cell, 0 here, is where
            ' accountverifyon writes the recomputed balance.
            cmd = New OleDbCommand("select idno,accname,add1,mob1,accgroup from accountnameentry where accname<>'0' order by accname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), 0)
            End While
            reader.Close()
            ' The account grid stays disabled until accountverifyon runs and enables it.
            DataGridView1.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Full stock recomputation for every batch in DataGridView4openigstock, optionally preceded by
    ''' account recomputation. It ends by closing this form or the login and accountwork forms.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Runs the account balance pass before any stock work, only if the user answers Yes.
        If MsgBox("DO YOU WANT TO ACCOUNTING BACKUP", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            accountverifyon()
        End If
        Me.BackColor = Color.GreenYellow
        Button1.BackColor = Color.GreenYellow
        picwatch1.Show()
        ' Detail rows with no entryno are deleted from the four detail tables before counting, so
        ' their quantities do not enter the sums below.
        cmd = New OleDbCommand("delete from saleentrydetail where entryno is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("delete from purchaseentrydetail where entryno is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("delete from creditnotedetail where entryno is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("delete from debitnoteentrydetail where entryno is null", cnt)
        cmd.ExecuteNonQuery()
        Label1.Show()
        DataGridView1pur.Rows.Clear()
        ' Loads purchase lines joined to productname on procode = serialno. Columns 6 and 7 are
        ' already multiplied by pack2, and the added cell multiplies their sum by pack2 again. For
        ' example, pack2 10, saleqty 2 and salefree 1 give 20 and 10, then 10 × 30 = 300.
        cmd = New OleDbCommand("select ps.productname,ps.procode,ps.batchno,p.pack2,ps.saleqty,ps.salefree,p.pack2*ps.saleqty,p.pack2*ps.salefree,ps.entryno from purchaseentrydetail ps,productname p where ps.procode=p.serialno", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1pur.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), (reader.Item(3) * Val(reader.Item(6) + reader.Item(7))), reader.Item(8))
        End While
        reader.Close()
        Label3.Show()
        ' All quantities are Integer. Assigning Val's Double result rounds to the nearest whole
        ' number, with halves going to the even neighbour, so 2.5 becomes 2.
        Dim totposstock, totestsale As Integer, totestsaleRETURN, breakexpiry, purdebit, purmrp, purfreeaccedent As Integer
        Dim totcashsale, estcashsale, totcashsalereturn, totSALERETURN, totestsaleest, totestsaleESTRETURN, totbreakageexpairy, balanceexpiry, openingpurchase, purtotalloose, purestimate, creditnote, gvsale As Integer
        ' Each pass computes one batch. Cell 2 (batch) and cell 7 (product name) supply the two
        ' positional parameters of every query in the loop.
        For z = 0 To DataGridView4openigstock.Rows.Count - 1
            totcashsale = 0
            ' Each SUM query returns exactly one row, and that row holds DBNull when nothing
            ' matches. The variable is preset to 0, so the empty DBNull branches elsewhere leave
            ' it at zero.
            cmd = NewCommand("select sum(totalloose) from saleentrydetail where batchno=? and productname=? and seriesname<>'RETURN'", DataGridView4openigstock.Rows(z).Cells(2).Value, DataGridView4openigstock.Rows(z).Cells(7).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) = True Then
                totcashsale = 0
            Else
                totcashsale = Val(reader.Item(0))
            End If
            reader.Close()

            estcashsale = 0
            ' Estimate-table retail sales, excluding RETURN series, count as outflow alongside the
            ' regular sales above.
            cmd = NewCommand("select sum(totalloose) from saleentrydetailest where batchno=? and productname=? and seriesname<>'RETURN'", DataGridView4openigstock.Rows(z).Cells(2).Value, DataGridView4openigstock.Rows(z).Cells(7).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) = True Then
            Else
                estcashsale = Val(reader.Item(0))
            End If
            reader.Close()
            totcashsalereturn = 0
            ' RETURN-series rows in the estimate sales table are goods coming back, so they are
            ' added to inflow.
            cmd = NewCommand("select sum(totalloose) from saleentrydetailest where batchno=? and productname=? and seriesname='RETURN'", DataGridView4openigstock.Rows(z).Cells(2).Value, DataGridView4openigstock.Rows(z).Cells(7).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) = True Then
            Else
                totcashsalereturn = Val(reader.Item(0))
            End If
            reader.Close()
            totSALERETURN = 0
            cmd = NewCommand("select sum(totalloose) from saleentrydetail where batchno=? and productname=? and seriesname='RETURN'", DataGridView4openigstock.Rows(z).Cells(2).Value, DataGridView4openigstock.Rows(z).Cells(7).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) = True Then
            Else
                totSALERETURN = Val(reader.Item(0))
            End If
            reader.Close()
            totestsale = 0
            ' Wholesale tables record pack quantity and free quantity separately, so their sum of
            ' saleqty+salefree is taken instead of a totalloose column.
            cmd = NewCommand("select sum(saleqty+salefree) from salewhosaledetail where batchno=? and productname=? and seriesname<>'RETURN'", DataGridView4openigstock.Rows(z).Cells(2).Value, DataGridView4openigstock.Rows(z).Cells(7).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) = True Then
            Else
                totestsale = Val(reader.Item(0))
            End If
            reader.Close()
            totestsaleest = 0
            cmd = NewCommand("select sum(saleqty+salefree) from salewholsaleestmatedetail where batchno=? and productname=? and seriesname<>'RETURN'", DataGridView4openigstock.Rows(z).Cells(2).Value, DataGridView4openigstock.Rows(z).Cells(7).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) = True Then

            Else
                totestsaleest = Val(reader.Item(0))
            End If
            reader.Close()
            totestsaleRETURN = 0
            ' Wholesale returns, like retail returns, are added to inflow.
            cmd = NewCommand("select sum(saleqty+salefree) from salewhosaledetail where batchno=? and productname=? and seriesname='RETURN'", DataGridView4openigstock.Rows(z).Cells(2).Value, DataGridView4openigstock.Rows(z).Cells(7).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) = True Then

            Else
                totestsaleRETURN = Val(reader.Item(0))
            End If
            reader.Close()
            totestsaleESTRETURN = 0
            cmd = NewCommand("select sum(saleqty+salefree) from salewholsaleestmatedetail where batchno=? and productname=? and seriesname='RETURN'", DataGridView4openigstock.Rows(z).Cells(2).Value, DataGridView4openigstock.Rows(z).Cells(7).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) = True Then

            Else
                totestsaleESTRETURN = Val(reader.Item(0))
            End If
            reader.Close()
            totposstock = 0
            ' POS sales are subtracted only when the setup enabled POS stock. salepos stores the
            ' batch in its bcode column.
            If chkposstock.Checked = True Then
                cmd = NewCommand("select sum(qty) from salepos where bcode=? and productname=?", DataGridView4openigstock.Rows(z).Cells(2).Value, DataGridView4openigstock.Rows(z).Cells(7).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                    totposstock = 0
                Else
                    totposstock = Val(reader.Item(0))
                End If
                reader.Close()
            End If
            reader.Close()
            totbreakageexpairy = 0
            breakexpiry = 0
            ' Debit-note lines with returnmode RETURN are stock sent back, so they are counted as
            ' outflow.
            cmd = NewCommand("select sum(totalloose) from debitnoteentrydetail where batchno=? and productname=? and returnmode='RETURN'", DataGridView4openigstock.Rows(z).Cells(2).Value, DataGridView4openigstock.Rows(z).Cells(7).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) = True Then
                breakexpiry = 0
            Else
                breakexpiry = Val(reader.Item(0))
            End If
            reader.Close()
            balanceexpiry = 0
            ' Breakage and expiry entries use their own column names, batchbr and productnamebr,
            ' for the same batch and product keys.
            cmd = NewCommand("select sum(totalloose) from breakageexpiryentry where batchbr=? and productnamebr=?", DataGridView4openigstock.Rows(z).Cells(2).Value, DataGridView4openigstock.Rows(z).Cells(7).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) = True Then
            Else
                balanceexpiry = Val(reader.Item(0))
            End If
            reader.Close()
            openingpurchase = 0
            ' With softwaretype 1, opening stock is opening packs times pack2 plus opening loose
            ' units. For example, oppqty 3, pack2 12 and opploose 5 give 41. The pack2 loop keeps
            ' the last row read, and if no product row is found, pack2item keeps the previous
            ' batch's value.
            If softwaretype = 1 Then
                cmd = NewCommand("select p.pack2 from productname p where p.productname=?", DataGridView4openigstock.Rows(z).Cells(7).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) = True Then
                        pack2item = 0
                    Else
                        pack2item = reader.Item(0)
                    End If
                End While
                reader.Close()

                cmd = NewCommand("select sum(pr.oppqty),sum(pr.opploose) from stockentry pr where pr.batchno=? and pr.productname=?", DataGridView4openigstock.Rows(z).Cells(2).Value, DataGridView4openigstock.Rows(z).Cells(7).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                    openingpurchase = 0
                Else
                    openingpurchase = Val(reader.Item(0)) * pack2item + reader.Item(1)
                End If
                reader.Close()
            Else
                ' In this branch the loose opening units are ignored, so the same figures give 3 ×
                ' 12 = 36.
                cmd = NewCommand("select p.pack2 from productname p where p.productname=?", DataGridView4openigstock.Rows(z).Cells(7).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) = True Then
                        pack2item = 0
                    Else
                        pack2item = reader.Item(0)
                    End If
                End While
                reader.Close()
                cmd = NewCommand("select sum(pr.oppqty) from stockentry pr where pr.batchno=? and pr.productname=?", DataGridView4openigstock.Rows(z).Cells(2).Value, DataGridView4openigstock.Rows(z).Cells(7).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                    openingpurchase = 0
                Else
                    openingpurchase = Val(reader.Item(0)) * pack2item
                End If
                reader.Close()
            End If
            reader.Close()
            purtotalloose = 0
            ' Regular purchase lines, already in loose units, are the main inflow.
            cmd = NewCommand("select sum(totalloose) from purchaseentrydetail where batchno=? and productname=?", DataGridView4openigstock.Rows(z).Cells(2).Value, DataGridView4openigstock.Rows(z).Cells(7).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) = True Then
                purtotalloose = 0
            Else
                purtotalloose = Val(reader.Item(0))
            End If
            reader.Close()
            purestimate = 0
            cmd = NewCommand("select sum(totalloose) from purchaseentrydetailest where batchno=? and productname=?", DataGridView4openigstock.Rows(z).Cells(2).Value, DataGridView4openigstock.Rows(z).Cells(7).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) = True Then
                purestimate = 0
            Else
                purestimate = Val(reader.Item(0))
            End If
            reader.Close()

            ' Credit-note lines with returnmode RETURN are stock coming back, so they count as
            ' inflow.
            creditnote = 0
            cmd = NewCommand("select sum(totalloose) from creditnotedetail where batchno=? and productname=? and returnmode='RETURN'", DataGridView4openigstock.Rows(z).Cells(2).Value, DataGridView4openigstock.Rows(z).Cells(7).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) = True Then
                creditnote = 0
            Else
                creditnote = Val(reader.Item(0))
            End If
            reader.Close()
            ' purmrp, purfreeaccedent and totbreakageexpairy are never given a queried value, so
            ' they add zero to the totals. purdebit is reused here for green-vegetable purchase
            ' quantity.
            purmrp = 0
            purfreeaccedent = 0
            purdebit = 0
            cmd = NewCommand("select sum(qty) from purchasegreenveg where batchno=? and productname=?", DataGridView4openigstock.Rows(z).Cells(2).Value, DataGridView4openigstock.Rows(z).Cells(7).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) = True Then
                purdebit = 0
            Else
                purdebit = Val(reader.Item(0))
            End If
            reader.Close()
            gvsale = 0
            ' Green-vegetable sales quantity counts as outflow.
            cmd = NewCommand("select sum(qty) from salegreenvegdetails where batchno=? and productname=?", DataGridView4openigstock.Rows(z).Cells(2).Value, DataGridView4openigstock.Rows(z).Cells(7).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) = True Then
                gvsale = 0
            Else
                gvsale = Val(reader.Item(0))
            End If
            reader.Close()
            ' Inflow is purchases, estimate purchases, credit notes, opening stock and all four
            ' return sums. For example, 100 purchased, 41 opening and 5 returned gives 146.
            inqty = Val(Val(purtotalloose) + Val(purestimate) + Val(creditnote) + Val(openingpurchase) + Val(purmrp) + totSALERETURN + totestsaleRETURN + totcashsalereturn + totestsaleESTRETURN + purdebit)
            ' Outflow is retail, estimate and wholesale sales, POS sales, debit-note returns,
            ' breakage and green-vegetable sales. If 146 came in and 60 went out, totalstock
            ' becomes 86.
            outqty = Val(Val(totcashsale) + Val(totbreakageexpairy) + Val(breakexpiry) + Val(balanceexpiry) + Val(purfreeaccedent) + totposstock + estcashsale + totestsale + totestsaleest + gvsale)
            ' The difference is written straight into the SQL text, and stockvalue is reset to 0.
            ' The parameters are given as product then batch to match the order of the
            ' placeholders, because OleDb binds ? markers by position.
            cmd = NewCommand("update stockentry set totalstock=" & Val(inqty) - Val(outqty) & ",stockvalue=" & 0 & " where productname=? and batchno=?", DataGridView4openigstock.Rows(z).Cells(7).Value, DataGridView4openigstock.Rows(z).Cells(2).Value)
            cmd.ExecuteNonQuery()
        Next


        ' Rolls batch stock up to the product: cell 3 gets the sum of totalstock over all batches
        ' of that product, then productname.totallooseqty and qty are both set to it. A product
        ' appearing in several grid rows is written once per row, each time with the same value.
        If chkqtycal.Checked = True Then
            For z = 0 To DataGridView4openigstock.Rows.Count - 1
                cmd = NewCommand("select sum(totalstock) from stockentry where productname=?", DataGridView4openigstock.Rows(z).Cells(7).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) = True Then
                        DataGridView4openigstock.Rows(z).Cells(3).Value = 0
                    Else
                        DataGridView4openigstock.Rows(z).Cells(3).Value = reader.Item(0)
                    End If
                End While
                reader.Close()
                cmd = NewCommand("update productname set totallooseqty=" & DataGridView4openigstock.Rows(z).Cells(3).Value & ",qty=" & DataGridView4openigstock.Rows(z).Cells(3).Value & " where productname=?", DataGridView4openigstock.Rows(z).Cells(7).Value)
                cmd.ExecuteNonQuery()
            Next
        End If
        ' Turns each product's loose-unit total into "cartons - loose" text in cell 4 and stores
        ' it in productname.Qty_Loose.
        If ckhqtyloosestock.Checked = True Then
            Dim showflag As String
            showflag = ""
            For z = 0 To DataGridView4openigstock.Rows.Count - 1
                ' The first column is the literal 1, so every returned row reaches the counting
                ' branch. The DBNull and zero branches only decide between "" and 0 from cell 1.
                cmd = NewCommand("select 1,pr.pack2 from productname pr where pr.productname=?", DataGridView4openigstock.Rows(z).Cells(7).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) = True Then
                        If DataGridView4openigstock.Rows(z).Cells(1).Value = "" Then
                            DataGridView4openigstock.Rows(z).Cells(4).Value = ""
                        Else
                            DataGridView4openigstock.Rows(z).Cells(4).Value = 0
                        End If
                    Else
                        If reader.Item(0) = 0 Then
                            If DataGridView4openigstock.Rows(z).Cells(1).Value = "" Then
                                DataGridView4openigstock.Rows(z).Cells(4).Value = ""
                            Else
                                DataGridView4openigstock.Rows(z).Cells(4).Value = 0
                            End If
                        Else
                            Dim Processing As String
                            Processing = ""
                            Dim cartoncalls As Integer, loosecalls As Integer
                            cartoncalls = 0
                            loosecalls = 0
                            ' Counts one unit at a time up to the stock in cell 3, and each time
                            ' the loose count reaches pack2 it resets to 0 and adds a carton.
                            ' Stock 27 with pack2 12 gives "2 - 3". A null pack2 leaves everything
                            ' loose ("0 - 27"), and stock of zero or less skips the loop ("0 -
                            ' 0").
                            For s = 0 To Val(DataGridView4openigstock.Rows(z).Cells(3).Value) - 1
                                loosecalls = loosecalls + 1
                                If Not IsDBNull(reader.Item(1)) AndAlso loosecalls = reader.Item(1) Then
                                    cartoncalls = cartoncalls + 1
                                    loosecalls = 0
                                End If
                            Next
                            Processing = cartoncalls & " - " & loosecalls
                            DataGridView4openigstock.Rows(z).Cells(4).Value = Processing
                        End If
                    End If
                End While
                reader.Close()
            Next

            ' Writes the carton-loose text per row as a parameter. Convert.ToString turns an empty
            ' cell into an empty string.
            For qtyloosecosidtion = 0 To DataGridView4openigstock.Rows.Count - 1
                cmd = NewCommand("update productname set Qty_Loose=? where productname=?", Convert.ToString(DataGridView4openigstock.Rows(qtyloosecosidtion).Cells(4).Value), DataGridView4openigstock.Rows(qtyloosecosidtion).Cells(7).Value)
                cmd.ExecuteNonQuery()
            Next
        End If
        Label2.Show()
        ' When Label5 reads OPEN, only this form closes. Otherwise the login and accountwork forms
        ' are closed instead.
        If Label5.Text = "OPEN" Then
            Me.Close()
        Else
            login.Close()
            accountwork.Close()
        End If
    End Sub
    ''' <summary>
    ''' For each row in DataGridView1, rebuilds the account's closing balance from its opening debit
    ''' and credit plus sums from sale, purchase, estimate, POS, credit note, debit note, journal
    ''' and income/expense tables. The result goes to cell 5 and, as an absolute value, to
    ''' accountnameentry.balanceamt together with the account group.
    ''' </summary>
    Sub accountverifyon()
        DataGridView1.Enabled = True
        Dim purtotal As Integer, purdebit As Integer, purceditnote As Integer, purcash As Integer, recbanklest As Integer, reccash As Integer, cheqbounce As Integer, expns As Integer, recbankls As Integer, smstrans As Integer, salreceipt As Integer
        Dim slcardreceipt As Integer
        Dim salestaxtotcash, salestaxwho, salestaxflex, salestaxwhoest, salestaxest, salestaxslcash, salestaxslreccash, salesincomeamt As Integer
        Dim creditnoteliability, creditnoteliabilitywho, creditnoteliabilityflex, creditnoteliabilitywhoest, creditnoteliabilityest As Integer
        Dim salesentrytype, saleswhoentrytype, saleswhoestentrytype As Integer
        Try
            For accverify = 0 To DataGridView1.Rows.Count - 1
                ' PARTY and CUSTOMER groups are renamed to PARTY-SUNDRY DEB in the grid, and the
                ' final update saves that new group name to the database.
                If DataGridView1.Rows(accverify).Cells(4).Value = "PARTY" Or DataGridView1.Rows(accverify).Cells(4).Value = "CUSTOMER" Then
                    DataGridView1.Rows(accverify).Cells(4).Value = "PARTY-SUNDRY DEB"
                End If
                ' Opening balance is read per account name. opbalance is signed credit-minus-debit
                ' for COMPANY-SUNDRY CRE and debit-minus-credit for every other group.
                cmd = NewCommand("select oppdr,oppcr from accountnameentry where accname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    opdr = Val(reader.Item(0))
                    opcr = Val(reader.Item(1))
                    If DataGridView1.Rows(accverify).Cells(4).Value = "COMPANY-SUNDRY CRE" Then
                        opbalance = Val(opcr - opdr)
                    Else
                        opbalance = Val(opdr - opcr)
                    End If
                End If
                reader.Close()

                salestaxtotcash = 0
                ' Sales net amounts billed to this account. The neighbouring queries repeat the
                ' same sum for the wholesale, flex and wholesale-estimate sale tables.
                cmd = NewCommand("select sum(netamt) from saleentry where accountname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    salestaxtotcash = Val(reader.Item(0))
                End If
                reader.Close()

                salestaxwho = 0
                cmd = NewCommand("select sum(netamt) from saleentrywho where accountname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    salestaxwho = Val(reader.Item(0))
                End If
                reader.Close()
                salestaxflex = 0
                cmd = NewCommand("select sum(netamt) from saleentryflex where accountname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    salestaxflex = Val(reader.Item(0))
                End If
                reader.Close()

                salestaxwhoest = 0
                cmd = NewCommand("select sum(netamt) from saleentrywhoest where accountname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    salestaxwhoest = Val(reader.Item(0))
                End If
                reader.Close()

                salesentrytype = 0
                ' These three sums match entrytype, not accountname, against the account's name,
                ' so they collect sales whose entry type names this ledger.
                cmd = NewCommand("select sum(netamt) from saleentry where entrytype=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    salesentrytype = Val(reader.Item(0))
                End If
                reader.Close()
                saleswhoentrytype = 0
                cmd = NewCommand("select sum(netamt) from saleentrywho where entrytype=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    saleswhoentrytype = Val(reader.Item(0))
                End If
                reader.Close()
                saleswhoestentrytype = 0
                cmd = NewCommand("select sum(netamt) from saleentrywhoest where entrytype=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    saleswhoestentrytype = Val(reader.Item(0))
                End If
                reader.Close()

                salestaxest = 0
                cmd = NewCommand("select sum(netamt) from saleentryest where  accountname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    salestaxest = Val(reader.Item(0))
                End If
                reader.Close()
                salestaxslcash = 0
                salestaxslreccash = 0
                ' POS bills (salebillamt) and POS receipts (recamt) are summed by partyname. Bills
                ' go to the debit side and receipts to the credit side.
                cmd = NewCommand("select sum(salebillamt) from saleposdetails where partyname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    salestaxslcash = Val(reader.Item(0))
                End If
                reader.Close()

                cmd = NewCommand("select sum(recamt) from saleposdetails where partyname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    salestaxslreccash = Val(reader.Item(0))
                End If
                reader.Close()

                purtotal = 0
                ' Despite its name, purtotal holds the credit-note net total for the account and
                ' is added on the credit side.
                cmd = NewCommand("select sum(netamt) from creditnoteentry where  accountname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    purtotal = Val(reader.Item(0))
                End If
                reader.Close()

                salesincomeamt = 0
                cmd = NewCommand("select sum(incomeamt) from incomeexp where accountname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    salesincomeamt = Val(reader.Item(0))
                End If
                reader.Close()
                creditnoteliability = 0
                ' Amounts received against sales, in each sale table, go to the credit side as
                ' payments from the party.
                cmd = NewCommand("select sum(receiveamt) from saleentry where accountname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    creditnoteliability = Val(reader.Item(0))
                End If
                reader.Close()
                creditnoteliabilitywho = 0
                cmd = NewCommand("select sum(receiveamt) from saleentrywho where accountname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    creditnoteliabilitywho = Val(reader.Item(0))
                End If
                reader.Close()
                creditnoteliabilityflex = 0
                cmd = NewCommand("select sum(receiveamt) from saleentryflex where accountname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    creditnoteliabilityflex = Val(reader.Item(0))
                End If
                reader.Close()
                creditnoteliabilitywhoest = 0
                cmd = NewCommand("select sum(receiveamt) from saleentrywhoest where accountname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    creditnoteliabilitywhoest = Val(reader.Item(0))
                End If
                reader.Close()
                creditnoteliabilityest = 0
                cmd = NewCommand("select sum(receiveamt) from saleentryest where accountname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    creditnoteliabilityest = Val(reader.Item(0))
                End If
                reader.Close()

                purdebit = 0
                ' Journal credits (into purdebit) and journal debits (into purceditnote) are taken
                ' as they are for the account.
                cmd = NewCommand("select sum(cramt) from journalentry where accountname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    purdebit = Val(reader.Item(0))
                End If
                reader.Close()
                purceditnote = 0
                cmd = NewCommand("select sum(dramt) from journalentry where accountname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    purceditnote = Val(reader.Item(0))
                End If
                reader.Close()

                purcash = 0
                ' Purchase net amounts go to the credit side. The next query sums purchases whose
                ' entrytype equals the account name, stored in expns, and also adds it to credit.
                cmd = NewCommand("select sum(netamt) from purchaseentry where accountname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    purcash = Val(reader.Item(0))
                End If
                reader.Close()
                expns = 0
                cmd = NewCommand("select sum(netamt) from purchaseentry where entrytype=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    expns = Val(reader.Item(0))
                End If
                reader.Close()
                cheqbounce = 0
                cmd = NewCommand("select sum(netamt) from debitnoteentry where accountname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    cheqbounce = Val(reader.Item(0))
                End If
                reader.Close()
                recbankls = 0
                cmd = NewCommand("select sum(netamt) from purchaseentryestimate where accountname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    recbankls = Val(reader.Item(0))
                End If
                reader.Close()
                smstrans = 0
                cmd = NewCommand("select sum(expamt) from incomeexp where accountname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    smstrans = Val(reader.Item(0))
                End If
                reader.Close()
                reccash = 0
                ' Amounts paid against purchases and estimate purchases (receiveamt) go to the
                ' debit side.
                cmd = NewCommand("select sum(receiveamt) from purchaseentry where accountname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    reccash = Val(reader.Item(0))
                End If
                reader.Close()
                recbanklest = 0
                cmd = NewCommand("select sum(receiveamt) from purchaseentryestimate where accountname=?", DataGridView1.Rows(accverify).Cells(1).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    recbanklest = Val(reader.Item(0))
                End If
                reader.Close()

                salreceipt = 0
                ' For Duty & Taxes accounts the GST rate is Val of the account name, so the name
                ' must start with the rate. GST0% is first changed to "0" so that Val yields the
                ' zero rate, and the changed cell is also the name the final update matches.
                If DataGridView1.Rows(accverify).Cells(1).Value = "GST0%" Then
                    DataGridView1.Rows(accverify).Cells(1).Value = "0"
                End If
                If DataGridView1.Rows(accverify).Cells(4).Value = "Duty & Taxes" Then
                    ' Sale GST at this rate goes to debit and purchase GST at this rate goes to
                    ' credit. Other groups keep both at zero.
                    cmd = NewCommand("select sum(gstamt) from saleentrydetail where gstper=?", Val(DataGridView1.Rows(accverify).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) = True Then
                    Else
                        salreceipt = Val(reader.Item(0))
                    End If
                    reader.Close()
                End If
                slcardreceipt = 0
                If DataGridView1.Rows(accverify).Cells(4).Value = "Duty & Taxes" Then
                    cmd = NewCommand("select sum(gstamt) from purchaseentrydetail where gstper=?", Val(DataGridView1.Rows(accverify).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    reader.Read()
                    If IsDBNull(reader.Item(0)) = True Then
                    Else
                        slcardreceipt = Val(reader.Item(0))
                    End If
                    reader.Close()
                End If
                ' Creditor and PURCHASE groups carry a credit balance: (opcr + cramt) − (opdr +
                ' dramt). For example, opening credit 500, credits 1200 and debits 900 give 800.
                ' This branch leaves the flex sale and flex receipt sums out.
                If DataGridView1.Rows(accverify).Cells(4).Value = "COMPANY-SUNDRY CRE" Or DataGridView1.Rows(accverify).Cells(4).Value = "PURCHASE" Then
                    cramt = Val(Val(purtotal) + Val(salesincomeamt) + Val(purdebit) + Val(purcash) + Val(recbankls) + Val(creditnoteliability) + Val(creditnoteliabilityest) + salestaxslreccash + creditnoteliabilitywhoest + expns + slcardreceipt)
                    dramt = Val(Val(salestaxtotcash) + salestaxwho + salestaxwhoest + Val(salestaxslcash) + Val(salestaxest) + Val(purceditnote) + Val(smstrans) + Val(cheqbounce) + recbanklest + reccash + salesentrytype + saleswhoentrytype + saleswhoestentrytype + salreceipt)
                    balance = Val(Val(opcr) + Val(cramt)) - Val(Val(opdr) + Val(dramt))
                    DataGridView1.Rows(accverify).Cells(5).Value = Val(balance)
                Else
                    ' Every other group carries a debit balance: (opdr + dramt) − (opcr + cramt),
                    ' with flex sales and receipts included and reccash added twice to the debit
                    ' total.
                    cramt = Val(Val(purtotal) + Val(salesincomeamt) + Val(purdebit) + Val(purcash) + Val(recbankls) + Val(creditnoteliability) + creditnoteliabilityflex + Val(creditnoteliabilityest) + salestaxslreccash + creditnoteliabilitywhoest + expns + slcardreceipt)
                    dramt = Val(Val(salestaxtotcash) + salestaxwho + salestaxwhoest + Val(salestaxslcash) + Val(salestaxest) + Val(purceditnote) + Val(smstrans) + Val(cheqbounce) + recbanklest + reccash + reccash + salesentrytype + saleswhoentrytype + salestaxflex + saleswhoestentrytype + salreceipt)
                    balance = Val(Val(opdr) + Val(dramt)) - Val(Val(opcr) + Val(cramt))
                    DataGridView1.Rows(accverify).Cells(5).Value = Val(balance)
                End If
                ' Only the magnitude is stored, so a balance of −800 is saved as 800. The group
                ' name, including any PARTY renaming, is written in the same statement.
                cmd = NewCommand("update accountnameentry set balanceamt=" & Math.Abs(Val(DataGridView1.Rows(accverify).Cells(5).Value)) & ",accgroup=? where accname=?", DataGridView1.Rows(accverify).Cells(4).Value, DataGridView1.Rows(accverify).Cells(1).Value)
                cmd.ExecuteNonQuery()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Renumbers estimateoutentrydetail.maxno by adding a temporary autonumber column, copying it
    ''' into maxno and dropping it, so each row gets a distinct sequential number. Any failure, such
    ''' as idno already existing, shows the message and skips the remaining steps.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            cmd = New OleDbCommand("alter table estimateoutentrydetail add column idno autoincrement", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update estimateoutentrydetail set maxno=idno", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("alter table estimateoutentrydetail drop column idno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub picwatch1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picwatch1.Click

    End Sub

    ''' <summary>
    ''' Runs the stock calculation for the single batch shown in lblbatchno and lblproductname, then
    ''' rolls up and formats DataGridView1casestock. Cell 0 of that grid is the product name, cell 2
    ''' the loose total and cell 3 the carton-loose text.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.BackColor = Color.GreenYellow
        Button1.BackColor = Color.GreenYellow
        picwatch1.Show()

        Label1.Show()
        DataGridView1pur.Rows.Clear()
        Label3.Show()
        Dim totposstock, totestsale As Integer, totestsaleRETURN, breakexpiry, purdebit, purmrp, purfreeaccedent As Integer
        Dim totcashsale, estcashsale, totcashsalereturn, totSALERETURN, totestsaleest, totestsaleESTRETURN, totbreakageexpairy, balanceexpiry, openingpurchase, purtotalloose, purestimate, creditnote, gvsale As Integer
        totcashsale = 0
        ' The queries and formulas below mirror Button1's per-batch pass, with the labels
        ' supplying batch and product in place of grid cells.
        cmd = NewCommand("select sum(totalloose) from saleentrydetail where batchno=? and productname=? and seriesname<>'RETURN'", lblbatchno.Text, lblproductname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) = True Then
            totcashsale = 0
        Else
            totcashsale = Val(reader.Item(0))
        End If
        reader.Close()
        estcashsale = 0
        cmd = NewCommand("select sum(totalloose) from saleentrydetailest where batchno=? and productname=? and seriesname<>'RETURN'", lblbatchno.Text, lblproductname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) = True Then
        Else
            estcashsale = Val(reader.Item(0))
        End If
        reader.Close()
        totcashsalereturn = 0
        cmd = NewCommand("select sum(totalloose) from saleentrydetailest where batchno=? and productname=? and seriesname='RETURN'", lblbatchno.Text, lblproductname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) = True Then
        Else
            totcashsalereturn = Val(reader.Item(0))
        End If
        reader.Close()
        totSALERETURN = 0
        cmd = NewCommand("select sum(totalloose) from saleentrydetail where batchno=? and productname=? and seriesname='RETURN'", lblbatchno.Text, lblproductname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) = True Then
        Else
            totSALERETURN = Val(reader.Item(0))
        End If
        reader.Close()
        totestsale = 0
        cmd = NewCommand("select sum(saleqty+salefree) from salewhosaledetail where batchno=? and productname=? and seriesname<>'RETURN'", lblbatchno.Text, lblproductname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) = True Then
        Else
            totestsale = Val(reader.Item(0))
        End If
        reader.Close()
        totestsaleest = 0
        cmd = NewCommand("select sum(saleqty+salefree) from salewholsaleestmatedetail where batchno=? and productname=? and seriesname<>'RETURN'", lblbatchno.Text, lblproductname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) = True Then

        Else
            totestsaleest = Val(reader.Item(0))
        End If
        reader.Close()
        totestsaleRETURN = 0
        cmd = NewCommand("select sum(saleqty+salefree) from salewhosaledetail where batchno=? and productname=? and seriesname='RETURN'", lblbatchno.Text, lblproductname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) = True Then

        Else
            totestsaleRETURN = Val(reader.Item(0))
        End If
        reader.Close()
        totestsaleESTRETURN = 0
        cmd = NewCommand("select sum(saleqty+salefree) from salewholsaleestmatedetail where batchno=? and productname=? and seriesname='RETURN'", lblbatchno.Text, lblproductname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) = True Then

        Else
            totestsaleESTRETURN = Val(reader.Item(0))
        End If
        reader.Close()

        totposstock = 0
        If chkposstock.Checked = True Then
            cmd = NewCommand("select sum(qty) from salepos where bcode=? and productname=?", lblbatchno.Text, lblproductname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) = True Then
                totposstock = 0
            Else
                totposstock = Val(reader.Item(0))
            End If
            reader.Close()
        End If
        reader.Close()
        totbreakageexpairy = 0
        breakexpiry = 0
        cmd = NewCommand("select sum(totalloose) from debitnoteentrydetail where batchno=? and productname=? and returnmode='RETURN'", lblbatchno.Text, lblproductname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) = True Then
            breakexpiry = 0
        Else
            breakexpiry = Val(reader.Item(0))
        End If
        reader.Close()
        balanceexpiry = 0
        cmd = NewCommand("select sum(totalloose) from breakageexpiryentry where batchbr=? and productnamebr=?", lblbatchno.Text, lblproductname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) = True Then
        Else
            balanceexpiry = Val(reader.Item(0))
        End If
        reader.Close()
        openingpurchase = 0
        ' softwaretype still comes from Load, so this single-batch pass uses the same
        ' opening-stock rule as the full run.
        If softwaretype = 1 Then
            cmd = NewCommand("select p.pack2 from productname p where p.productname=?", lblproductname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    pack2item = 0
                Else
                    pack2item = reader.Item(0)
                End If
            End While
            reader.Close()

            cmd = NewCommand("select sum(pr.oppqty),sum(pr.opploose) from stockentry pr where pr.batchno=? and pr.productname=?", lblbatchno.Text, lblproductname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) = True Then
                openingpurchase = 0
            Else
                openingpurchase = Val(reader.Item(0)) * pack2item + reader.Item(1)
            End If
            reader.Close()
        Else
            cmd = NewCommand("select p.pack2 from productname p where p.productname=?", lblproductname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    pack2item = 0
                Else
                    pack2item = reader.Item(0)
                End If
            End While
            reader.Close()
            cmd = NewCommand("select sum(pr.oppqty) from stockentry pr where pr.batchno=? and pr.productname=?", lblbatchno.Text, lblproductname.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) = True Then
                openingpurchase = 0
            Else
                openingpurchase = Val(reader.Item(0)) * pack2item
            End If
            reader.Close()
        End If
        reader.Close()
        purtotalloose = 0
        cmd = NewCommand("select sum(totalloose) from purchaseentrydetail where batchno=? and productname=?", lblbatchno.Text, lblproductname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) = True Then
            purtotalloose = 0
        Else
            purtotalloose = Val(reader.Item(0))
        End If
        reader.Close()
        purestimate = 0
        cmd = NewCommand("select sum(totalloose) from purchaseentrydetailest where batchno=? and productname=?", lblbatchno.Text, lblproductname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) = True Then
            purestimate = 0
        Else
            purestimate = Val(reader.Item(0))
        End If
        reader.Close()

        creditnote = 0
        cmd = NewCommand("select sum(totalloose) from creditnotedetail where batchno=? and productname=? and returnmode='RETURN'", lblbatchno.Text, lblproductname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) = True Then
            creditnote = 0
        Else
            creditnote = Val(reader.Item(0))
        End If
        reader.Close()
        purmrp = 0
        purfreeaccedent = 0
        purdebit = 0
        cmd = NewCommand("select sum(qty) from purchasegreenveg where batchno=? and productname=?", lblbatchno.Text, lblproductname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) = True Then
            purdebit = 0
        Else
            purdebit = Val(reader.Item(0))
        End If
        reader.Close()
        gvsale = 0
        cmd = NewCommand("select sum(qty) from salegreenvegdetails where batchno=? and productname=?", lblbatchno.Text, lblproductname.Text)
        reader = cmd.ExecuteReader
        reader.Read()
        If IsDBNull(reader.Item(0)) = True Then
            gvsale = 0
        Else
            gvsale = Val(reader.Item(0))
        End If
        reader.Close()
        inqty = Val(Val(purtotalloose) + Val(purestimate) + Val(creditnote) + Val(openingpurchase) + Val(purmrp) + totSALERETURN + totestsaleRETURN + totcashsalereturn + totestsaleESTRETURN + purdebit)
        outqty = Val(Val(totcashsale) + Val(totbreakageexpairy) + Val(breakexpiry) + Val(balanceexpiry) + Val(purfreeaccedent) + totposstock + estcashsale + totestsale + totestsaleest + gvsale)
        ' Only this batch's stockentry row gets the new totalstock. The roll-up below then reads
        ' every batch of each product listed in the case-stock grid.
        cmd = NewCommand("update stockentry set totalstock=" & Val(inqty) - Val(outqty) & ",stockvalue=" & 0 & " where productname=? and batchno=?", lblproductname.Text, lblbatchno.Text)
        cmd.ExecuteNonQuery()

        If chkqtycal.Checked = True Then
            For z = 0 To DataGridView1casestock.Rows.Count - 1
                ' Cell 2 gets the product's summed totalstock across batches, and it is read back
                ' as the figure written to productname.
                cmd = NewCommand("select sum(totalstock) from stockentry where productname=?", DataGridView1casestock.Rows(z).Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) = True Then
                        DataGridView1casestock.Rows(z).Cells(2).Value = 0
                    Else
                        DataGridView1casestock.Rows(z).Cells(2).Value = reader.Item(0)
                    End If
                End While
                reader.Close()
            Next
            For y = 0 To DataGridView1casestock.Rows.Count - 1
                ' Qty_Loose is written from cell 3 as it stands at this point. The carton-loose
                ' text further down refreshes cell 3 only after this update has run.
                cmd = NewCommand("update productname set Qty_Loose=?,totallooseqty=" & DataGridView1casestock.Rows(y).Cells(2).Value & ",qty=" & DataGridView1casestock.Rows(y).Cells(2).Value & " where productname=?", Convert.ToString(DataGridView1casestock.Rows(y).Cells(3).Value), DataGridView1casestock.Rows(y).Cells(0).Value)
                cmd.ExecuteNonQuery()
            Next
        End If

        If ckhqtyloosestock.Checked = True Then
            Dim showflag As String
            showflag = ""
            ' Works the same way as in Button1: stock in cell 2 is split by pack2 into "cartons -
            ' loose" text in cell 3. This pass does not write it to the database.
            For z = 0 To DataGridView1casestock.Rows.Count - 1
                cmd = NewCommand("select 1,pr.pack2 from productname pr where pr.productname=?", DataGridView1casestock.Rows(z).Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) = True Then
                        If DataGridView1casestock.Rows(z).Cells(1).Value = "" Then
                            DataGridView1casestock.Rows(z).Cells(3).Value = ""
                        Else
                            DataGridView1casestock.Rows(z).Cells(3).Value = 0
                        End If
                    Else
                        If reader.Item(0) = 0 Then
                            If DataGridView1casestock.Rows(z).Cells(1).Value = "" Then
                                DataGridView1casestock.Rows(z).Cells(3).Value = ""
                            Else
                                DataGridView1casestock.Rows(z).Cells(3).Value = 0
                            End If
                        Else
                            Dim Processing As String
                            Processing = ""
                            Dim cartoncalls As Integer, loosecalls As Integer
                            cartoncalls = 0
                            loosecalls = 0
                            For s = 0 To Val(DataGridView1casestock.Rows(z).Cells(2).Value) - 1
                                loosecalls = loosecalls + 1
                                If Not IsDBNull(reader.Item(1)) AndAlso loosecalls = reader.Item(1) Then
                                    cartoncalls = cartoncalls + 1
                                    loosecalls = 0
                                End If
                            Next
                            Processing = cartoncalls & " - " & loosecalls
                            DataGridView1casestock.Rows(z).Cells(3).Value = Processing
                        End If
                    End If
                End While
                reader.Close()
            Next
        End If
        Label2.Show()
    End Sub

    Private Sub DataGridView1casestock_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1casestock.CellContentClick

    End Sub

    ''' <summary>
    ''' Builds a command on cnt with one positional ? parameter per value, in the order given,
    ''' because OleDb ignores parameter names. Nothing and DBNull are sent as an empty string, so a
    ''' missing key matches only rows holding an empty string.
    ''' </summary>
    Private Function NewCommand(ByVal sql As String, ByVal ParamArray values() As Object) As OleDbCommand
        Dim command As New OleDbCommand(sql, cnt)
        For Each value As Object In values
            If value Is Nothing OrElse IsDBNull(value) Then
                command.Parameters.AddWithValue("?", "")
            Else
                command.Parameters.AddWithValue("?", value)
            End If
        Next
        Return command
    End Function
End Class
