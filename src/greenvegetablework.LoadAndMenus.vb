' Summarises a company's green-vegetable trade for a date range and launches related forms and
' table maintenance actions. On load, and again on Button17, the same four queries run on the
' shared connection cnt through the shared cmd and reader fields: income and expense sums, journal
' credit and debit sums, and counts of sale and purchase entries between DateTimePicker3 and
' DateTimePicker2. Load also takes the company chosen on the login form and fills its address,
' mobile number, state and date pickers from companyinfo. Menu items open other forms as owned
' forms, and a few alter the sale and purchase tables to drop an sno column or remove duplicate
' rows. Each reader is closed before cmd is replaced, because the next ExecuteReader reuses the
' same field.
Partial Public Class greenvegetablework
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The four summary queries run before the companyinfo loop at the end sets DateTimePicker2. So
    ''' on load they use the picker's value as it stood before this method, and Button17 repeats
    ''' them with whatever the pickers hold later.
    ''' </summary>
    Private Sub greenvegetablework_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            PictureBox1.Hide()
            ' Assigning the Integer 0 to Text shows "0", so each total reads zero even if its
            ' query fails before setting it. txttotaldebit and txttotalcredit are only zeroed in
            ' this file.
            txttotaldebit.Text = 0
            txttotalcredit.Text = 0
            lblincometotal.Text = 0
            lblexptotal.Text = 0
            lbljournalcrtotal.Text = 0
            lbljournaldrtotal.Text = 0
            lblpurchasenoof.Text = 0
            lblsalenoof.Text = 0

            ' Dates are written as MM-dd-yyyy between # signs, the date literal form the OLE DB
            ' provider reads. Between includes both ends, so entries dated on either picker's day
            ' are counted.
            cmd = New OleDb.OleDbCommand("select sum(incomeamt),sum(expamt) from incomeexp where dateentry between #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# ", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' SUM over no matching rows still returns one row, holding nulls, and these show
                ' as 0. The first column is tested for both, and the second is also tested alone.
                If IsDBNull(reader.Item(0)) = True Then
                    lblincometotal.Text = 0
                    lblexptotal.Text = 0
                Else
                    lblincometotal.Text = reader.Item(0)
                    ' An income sum with no expense sum in range, for example 500 income and no
                    ' expenses, shows 500 and 0.
                    lblexptotal.Text = If(IsDBNull(reader.Item(1)), 0, reader.Item(1))
                End If

            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select sum(cramt),sum(dramt) from journalentry where dateentry between #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# ", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    lbljournalcrtotal.Text = 0
                    lbljournaldrtotal.Text = 0
                Else
                    lbljournalcrtotal.Text = reader.Item(0)
                    lbljournaldrtotal.Text = If(IsDBNull(reader.Item(1)), 0, reader.Item(1))
                End If

            End While
            reader.Close()
            ' COUNT returns a single row even when nothing matches, so the label gets 0 for an
            ' empty range, or 3 when three sale entries fall inside it.
            cmd = New OleDb.OleDbCommand("select count(entryno) from salegreenveg where entrydate between #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# ", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    lblsalenoof.Text = 0
                Else
                    lblsalenoof.Text = reader.Item(0)
                End If

            End While
            reader.Close()
            cmd = New OleDb.OleDbCommand("select count(entryno) from purgreenveg where entrydate between #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# ", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    lblpurchasenoof.Text = 0
                Else
                    lblpurchasenoof.Text = reader.Item(0)
                End If

            End While
            reader.Close()
            ' The company name comes from the login form's combo box, so this form expects that
            ' form to still hold the chosen company.
            Labelcompany.Text = My.Forms.login.ComboBox1.Text
            cmd = New OleDb.OleDbCommand("select address1,address2,mobileno,emailid,todate,fromdate,statename from companyinfo where companyname=?", cnt)
            ' The name is passed as a parameter bound to the ? placeholder, so quotes in a company
            ' name do not break the SQL. OleDb binds by position, so the "@companyname" label does
            ' not matter.
            cmd.Parameters.AddWithValue("@companyname", Labelcompany.Text)
            reader = cmd.ExecuteReader()
            While reader.Read
                ' Both address parts are joined with ", ". Concatenating with & turns a null part
                ' into empty text instead of raising an error.
                Labeladdress1.Text = reader.Item(0) & ", " & reader.Item(1)
                Labelmobileno.Text = reader.Item(2)
                ' Appending "" turns a null date column into an empty string before assignment.
                ' The todate column fills DateTimePicker1 and DateTimePicker1start, and fromdate
                ' fills DateTimePicker2 and DateTimePicker2end.
                DateTimePicker1.Text = reader.Item(4) & ""
                DateTimePicker2.Text = reader.Item(5) & ""
                DateTimePicker1start.Text = reader.Item(4) & ""
                DateTimePicker2end.Text = reader.Item(5) & ""
                Labelstate.Text = reader.Item(6)
            End While
            reader.Close()
        Catch ex As Exception
            ' The reader is closed here only if an error left it open, so it is not left open on
            ' the shared connection when a later query needs it.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' This handler repeats the load summaries for the current picker values, without reloading
    ''' company details. Labels are reset first, so any query that fails shows 0 instead of the
    ''' previous range's figure.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Try
            txttotaldebit.Text = 0
            txttotalcredit.Text = 0
            lblincometotal.Text = 0
            lblexptotal.Text = 0
            lbljournalcrtotal.Text = 0
            lbljournaldrtotal.Text = 0
            lblpurchasenoof.Text = 0
            lblsalenoof.Text = 0

            cmd = New OleDb.OleDbCommand("select sum(incomeamt),sum(expamt) from incomeexp where dateentry between #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# ", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    lblincometotal.Text = 0
                    lblexptotal.Text = 0
                Else
                    lblincometotal.Text = reader.Item(0)
                    lblexptotal.Text = If(IsDBNull(reader.Item(1)), 0, reader.Item(1))
                End If

            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select sum(cramt),sum(dramt) from journalentry where dateentry between #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# ", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    lbljournalcrtotal.Text = 0
                    lbljournaldrtotal.Text = 0
                Else
                    lbljournalcrtotal.Text = reader.Item(0)
                    lbljournaldrtotal.Text = If(IsDBNull(reader.Item(1)), 0, reader.Item(1))
                End If
            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select count(entryno) from salegreenveg where entrydate between #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# ", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    lblsalenoof.Text = 0
                Else
                    lblsalenoof.Text = reader.Item(0)
                End If
            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select count(entryno) from purgreenveg where entrydate between #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# ", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    lblpurchasenoof.Text = 0
                Else
                    lblpurchasenoof.Text = reader.Item(0)
                End If
            End While
            reader.Close()
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The picture box simply follows the check box: checked shows it, unchecked hides it, and
        ' load starts it hidden.
        If CheckBox1.Checked Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub

    Private Sub GExpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GExpToolStripMenuItem.Click
        ' AddOwnedForm ties the ledger entry form to this one, so it stays above this form and
        ' closes with it. My.Forms returns the same default instance on every click.
        Me.AddOwnedForm(My.Forms.ladzerentery)
        My.Forms.ladzerentery.Show()
        ' The buttons are hidden and the account name is preset after Show, so the form opens
        ' already set to record a G.Exp entry.
        My.Forms.ladzerentery.Button2.Hide()
        My.Forms.ladzerentery.Button3.Hide()

        My.Forms.ladzerentery.txtname.Text = "G.Exp"
    End Sub

    Private Sub LabourToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabourToolStripMenuItem.Click
        Me.AddOwnedForm(My.Forms.ladzerentery)
        My.Forms.ladzerentery.Show()
        My.Forms.ladzerentery.Button2.Hide()
        My.Forms.ladzerentery.Button3.Hide()
        ' This matches the G.Exp item except that the preset account name is Labour.
        My.Forms.ladzerentery.txtname.Text = "Labour"
    End Sub

    Private Sub DefultAccountNameForLedgerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefultAccountNameForLedgerToolStripMenuItem.Click
        Me.AddOwnedForm(My.Forms.accountnamedefult)
        My.Forms.accountnamedefult.Show()
    End Sub

    ''' <summary>
    ''' Duplicates are removed by giving every row a temporary number, keeping the lowest number in
    ''' each group of identical rows and dropping the number afterwards.
    ''' </summary>
    Private Sub DublicateSaleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DublicateSaleToolStripMenuItem.Click
        Try
            ' Any sno column left from an earlier run is dropped first so the autoincrement column
            ' can be added fresh. The empty Catch lets this step fail silently when the column
            ' does not exist.
            cmd = New OleDb.OleDbCommand("alter table salegreenvegdetails drop column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenvegdetails add  column sno autoincrement", cnt)
            cmd.ExecuteNonQuery()
            ' Rows are grouped on every listed column, and only the smallest sno in each group
            ' survives. For example, three identical rows numbered 4, 7 and 9 keep 4 and lose 7
            ' and 9. A row that differs in any listed column forms its own group and is kept.
            cmd = New OleDb.OleDbCommand("delete from salegreenvegdetails where sno not in( SELECT * FROM(select min(sno) from salegreenvegdetails group by productname,batchno,trademark,carry,amount,labouramt,totalamtmid) AS temp_tab)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("alter table salegreenvegdetails drop  column sno", cnt)
            cmd.ExecuteNonQuery()
            ' This message sits inside the Try, so it appears only when every step has run.
            MsgBox("<--- Success ---->")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DeleteSnoSaleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteSnoSaleToolStripMenuItem.Click
        Try
            ' Each drop has its own Try, so a failure on the details table is reported and the
            ' header table is still tried. The success message then appears even if both steps
            ' failed.
            cmd = New OleDb.OleDbCommand("alter table salegreenvegdetails drop column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salegreenveg drop column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        MsgBox("< -- Suucess --.")
    End Sub

    Private Sub SaleReportSupplierItemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaleReportSupplierItemToolStripMenuItem.Click
        Me.AddOwnedForm(My.Forms.salesupplieritemgreenveg)
        My.Forms.salesupplieritemgreenveg.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Button4 and the Sale Return Cn menu item open the same default instance of the sale
        ' return form.
        Me.AddOwnedForm(My.Forms.salegrennvegreturn)
        My.Forms.salegrennvegreturn.Show()
    End Sub

    Private Sub SaleReturnCnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaleReturnCnToolStripMenuItem.Click
        Me.AddOwnedForm(My.Forms.salegrennvegreturn)
        My.Forms.salegrennvegreturn.Show()
    End Sub

    Private Sub StockStatmentShortToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockStatmentShortToolStripMenuItem.Click
        Me.AddOwnedForm(My.Forms.stockstatmentvegshort)
        My.Forms.stockstatmentvegshort.Show()
    End Sub

    Private Sub SaleReturnCnEditToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaleReturnCnEditToolStripMenuItem.Click
        Me.AddOwnedForm(My.Forms.saleupdatevegetablereturn)
        My.Forms.saleupdatevegetablereturn.Show()
    End Sub

    Private Sub DeleteSnoPurGreenVegToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteSnoPurGreenVegToolStripMenuItem.Click
        Try
            ' As with the sale version, the two drops are independent, and the closing message
            ' shows whatever their outcome. Here the two tables are purchasegreenveg and
            ' purgreenveg.
            cmd = New OleDb.OleDbCommand("alter table purchasegreenveg drop column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table purgreenveg drop column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        MsgBox("<- Success ->")
    End Sub

    Private Sub SaleBillAccountUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaleBillAccountUpdateToolStripMenuItem.Click
        ' The sale bill account update form is opened as an owned form, following the same pattern
        ' as the other menu items.
        Me.AddOwnedForm(My.Forms.salebillgreenvegerrorupdate)
        My.Forms.salebillgreenvegerrorupdate.Show()
    End Sub
End Class
