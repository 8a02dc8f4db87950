' Fills the stock statement grid with period totals for each product listed in it. Each of the
' three totalling methods walks every grid row, runs one summing query per source table for that
' product's name and the date range from the two date pickers, and writes the sum into one fixed
' column. The methods share the form's command, reader, connection and amount fields but write
' different columns, so they can run in any order, and the connection must already be open. The
' grid's key handler opens panels and the product editor for the selected row.
Imports System.Data.OleDb

Partial Public Class stockstatmentmain2023
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the inward value into column 7 of each grid row. It adds purchases, estimate
    ''' purchases, RETURN-mode credit notes, and sale and wholesale lines booked in the RETURN
    ''' series.
    ''' </summary>
    Public Sub currentinvalue()


        ' These are form fields, not locals, so they stay set after the method ends and other code
        ' in the class can read them.
        inamtpur = 0
        oppcnvalue = 0
        inamtcnr = 0
        inamtcnwho = 0
        inamtestin = 0

        ' With an empty grid the loop body never runs and no query is issued.
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            ' The dates go into Access date literals as MM-dd-yyyy, so 5 March 2023 becomes
            ' #03-05-2023#, and BETWEEN includes both end dates. The product name is bound to the
            ' ? placeholder rather than written into the text.
            cmd = New OleDbCommand("select  sum(pr.onamt) from purchaseentrydetail pr where pr.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productname=?", cnt)
            ' Cells(1) holds the product name that every query in this file matches against.
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1registrationrpt.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            ' SUM without GROUP BY returns one row, and its value is NULL when no lines match. The
            ' IsDBNull branch turns that into 0, so each amount is set afresh for every product.
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    inamtpur = 0
                Else
                    inamtpur = reader.Item(0)
                End If
            End While
            ' The reader is closed before the next query reuses the same command and reader
            ' fields.
            reader.Close()
            ' Only credit-note lines whose returnmode is exactly 'RETURN' count as stock coming
            ' back in.
            cmd = New OleDbCommand("select  sum(pr.onamt) from creditnotedetail pr where pr.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productname=? and returnmode='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1registrationrpt.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    inamtcnr = 0
                Else
                    inamtcnr = reader.Item(0)
                End If
            End While
            reader.Close()

            ' Wholesale lines in the RETURN series are goods returned by customers, so they are
            ' added to inward stock here. Their non-RETURN counterparts are counted as outward in
            ' currentoutvalue.
            cmd = New OleDbCommand("select  sum(sa.onamt) from salewhosaledetail sa where sa.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and sa.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1registrationrpt.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    inamtcnw = 0
                Else
                    inamtcnw = reader.Item(0)
                End If
            End While
            reader.Close()
            ' The retail sale table follows the same rule: the RETURN series counts as inward.
            cmd = New OleDbCommand("select  sum(sa.onamt) from saleentrydetail sa where sa.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and sa.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1registrationrpt.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    inamtcnwho = 0
                Else
                    inamtcnwho = reader.Item(0)
                End If

            End While
            reader.Close()
            ' The estimate purchase table is filtered only by date and product, with no series
            ' condition.
            cmd = New OleDbCommand("select  sum(pr.onamt) from purchaseentrydetailest pr where pr.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1registrationrpt.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    inamtestin = 0
                Else
                    inamtestin = reader.Item(0)
                End If
            End While
            reader.Close()


            ' For example, purchases 1000, estimate purchases 200, retail returns 50, credit-note
            ' returns 30 and wholesale returns 20 give 1300 in column 7.
            DataGridView1registrationrpt.Rows(i).Cells(7).Value = inamtpur + inamtestin + inamtcnwho + inamtcnr + inamtcnw
        Next

    End Sub
    ''' <summary>
    ''' Writes the outward value into column 9. It uses the same row loop and NULL-to-zero handling
    ''' as currentinvalue, but takes the non-RETURN side of the sale tables.
    ''' </summary>
    Public Sub currentoutvalue()

        outamtdn = 0
        outamtbrk = 0
        outamtestout = 0
        outamtsale = 0
        outamtwholsale = 0
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1

            ' Debit notes have no returnmode or series filter, so every debit-note line in the
            ' range counts as outward.
            cmd = New OleDbCommand("select  sum(pr.onamt) from debitnoteentrydetail pr where pr.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1registrationrpt.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    outamtdn = 0
                Else
                    outamtdn = reader.Item(0)
                End If
            End While
            reader.Close()

            ' The <> 'RETURN' condition is the exact complement of the inward wholesale query, so
            ' no wholesale line is counted on both sides.
            cmd = New OleDbCommand("select  sum(sa.onamt) from salewhosaledetail sa where sa.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and sa.productname=? and seriesname<>'RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1registrationrpt.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    outamtwholsale = 0
                Else
                    outamtwholsale = reader.Item(0)
                End If
            End While
            reader.Close()
            cmd = New OleDbCommand("select  sum(sa.onamt) from saleentrydetail sa where sa.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and sa.productname=? and seriesname<>'RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1registrationrpt.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    outamtsale = 0
                Else
                    outamtsale = reader.Item(0)
                End If
            End While
            reader.Close()
            ' Estimate sales use the same non-RETURN rule as the two real sale tables.
            cmd = New OleDbCommand("select  sum(pr.onamt) from saleentrydetailest pr where pr.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productname=? and seriesname<>'RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1registrationrpt.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    outamtestout = 0
                Else
                    outamtestout = reader.Item(0)
                End If
            End While
            reader.Close()
            ' Breakage and expiry rows keep their date, product and amount in differently named
            ' columns (datebr, productnamebr, valueon), but they feed the total the same way.
            cmd = New OleDbCommand("select  sum(pr.valueon) from breakageexpiryentry pr where pr.datebr between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productnamebr=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1registrationrpt.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    outamtbrk = 0
                Else
                    outamtbrk = reader.Item(0)
                End If
            End While
            reader.Close()

            ' The outward value is debit notes in every returnmode, both sale tables and estimate
            ' sales outside the RETURN series, plus breakage. For example, 100 + 400 + 900 + 60 +
            ' 40 gives 1500 in column 9.
            DataGridView1registrationrpt.Rows(i).Cells(9).Value = outamtdn + outamtwholsale + outamtsale + outamtestout + outamtbrk
        Next

    End Sub
    ''' <summary>
    ''' Writes the outward quantity into column 8 by summing totalloose from the same five sources
    ''' as currentoutvalue, with the same series filters.
    ''' </summary>
    Public Sub currentoutqty()

        outqtydn = 0
        outqtysale = 0
        outqtyestout = 0
        outqtybrk = 0

        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1

            ' totalloose is summed instead of onamt, so this column counts units, not money.
            cmd = New OleDbCommand("select  sum(pr.totalloose) from debitnoteentrydetail pr where pr.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1registrationrpt.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    outqtydn = 0
                Else
                    outqtydn = reader.Item(0)
                End If
            End While
            reader.Close()

            cmd = New OleDbCommand("select  sum(pr.totalloose) from saleentrydetail pr where pr.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productname=? and seriesname<>'RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1registrationrpt.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    outqtysale = 0
                Else
                    outqtysale = reader.Item(0)
                End If
            End While
            reader.Close()
            cmd = New OleDbCommand("select  sum(pr.totalloose) from saleentrydetailest pr where pr.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productname=? and seriesname<>'RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1registrationrpt.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    outqtyestout = 0
                Else
                    outqtyestout = reader.Item(0)
                End If
            End While
            reader.Close()
            ' The wholesale query is the same non-RETURN selection as in currentoutvalue, so
            ' quantity and value describe the same lines.
            cmd = New OleDbCommand("select  sum(pr.totalloose) from salewhosaledetail pr where pr.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productname=? and seriesname<>'RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1registrationrpt.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    outqtywhosale = 0
                Else
                    outqtywhosale = reader.Item(0)
                End If
            End While
            reader.Close()
            cmd = New OleDbCommand("select  sum(pr.totalloose) from breakageexpiryentry pr where pr.datebr between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productnamebr=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1registrationrpt.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    outqtybrk = 0
                Else
                    outqtybrk = reader.Item(0)
                End If
            End While
            reader.Close()

            ' For example, sales of 40, estimate sales of 10, debit notes of 5, breakage of 3 and
            ' wholesale of 12 loose units give 70 in column 8.
            DataGridView1registrationrpt.Rows(i).Cells(8).Value = outqtysale + outqtyestout + outqtydn + outqtybrk + outqtywhosale
        Next

    End Sub
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub
    ''' <summary>
    ''' Each key is checked on its own. Shift opens the item detail panel for the current row,
    ''' Escape moves focus to the panel holding Button9, and F3 opens the product form empty.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.ShiftKey Then
            GroupBox2.Show()
            iteminfodetals()
        End If
        If e.KeyCode = Keys.Escape Then
            GroupBox3.Show()
            Button9.Select()
        End If
        If e.KeyCode = Keys.F3 Then
            ' Making the product form owned by this form keeps it tied to the statement window
            ' while it is shown.
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()

        End If
        ' F4 opens the same product form in edit mode and fills it from the productname record of
        ' the selected grid row.
        If e.KeyCode = Keys.F4 Then
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()
            Try
                ' Buttons 1 and 3 are shown, Button7 is hidden, and the pack conversion label and
                ' loose-pack box are shown and enabled. This puts the form in its editing layout
                ' before the fields are filled.
                productnameentry.Button1.Show()
                productnameentry.Button3.Show()
                productnameentry.Button7.Hide()
                productnameentry.lblconvtpackretail.Show()
                productnameentry.txtpack2loose.Show()
                productnameentry.txtpack2loose.Enabled = True
                Dim ds As New DataSet
                Dim sql2 As String = "select * from productname where productname=?"
                Dim da2 As New OleDbDataAdapter(sql2, cnt)
                ' The editor looks the product up by Cells(1), the same cell the totals match on.
                da2.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.CurrentRow.Cells(1).Value))
                ' The command builder is created on the adapter, but only Fill is called here, so
                ' the record is only read.
                Dim cb2 As New OleDbCommandBuilder(da2)
                da2.Fill(ds, "productname")
                ' Fields are copied by column position (0 to 18), so the assignments depend on the
                ' column order of the productname table. If the name matches several records, only
                ' the first is used.
                productnameentry.txtserialno.Text = ds.Tables(0).Rows(0)(0)
                productnameentry.cmbgroup.Text = ds.Tables(0).Rows(0)(1)
                productnameentry.cmbproductname.Text = ds.Tables(0).Rows(0)(2)
                productnameentry.txtproductnamedit.Text = ds.Tables(0).Rows(0)(2)
                productnameentry.txtcompanyname.Text = ds.Tables(0).Rows(0)(3)
                productnameentry.txtmfg.Text = ds.Tables(0).Rows(0)(4)
                productnameentry.cmbunit.Text = ds.Tables(0).Rows(0)(5)
                productnameentry.txtpack1.Text = ds.Tables(0).Rows(0)(6)
                ' The loose-pack value is copied into two boxes, one editable and one as
                ' txtoldpack, so the form still has the value it had before any edit.
                productnameentry.txtpack2loose.Text = ds.Tables(0).Rows(0)(7)
                productnameentry.txtoldpack.Text = ds.Tables(0).Rows(0)(7)
                productnameentry.txthsncode.Text = ds.Tables(0).Rows(0)(8)
                productnameentry.cmbpurtax.Text = ds.Tables(0).Rows(0)(9)
                productnameentry.cmbsaletax.Text = ds.Tables(0).Rows(0)(10)
                productnameentry.cmbmedicine.Text = ds.Tables(0).Rows(0)(11)
                productnameentry.cmbdays.Text = ds.Tables(0).Rows(0)(12)
                productnameentry.cmbtime.Text = ds.Tables(0).Rows(0)(13)
                productnameentry.cnbdose.Text = ds.Tables(0).Rows(0)(14)
                productnameentry.txtbarcodeno.Text = ds.Tables(0).Rows(0)(15)
                productnameentry.txtboxqty.Text = ds.Tables(0).Rows(0)(16)
                productnameentry.txtcomposition.Text = ds.Tables(0).Rows(0)(17)
                productnameentry.txtminqty.Text = ds.Tables(0).Rows(0)(18)

            Catch ex As Exception
                ' If no record matches, Rows(0) throws. That error, or any failed conversion of a
                ' column value, ends the filling at that point and shows the message, leaving the
                ' fields assigned so far as they are.
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

End Class
