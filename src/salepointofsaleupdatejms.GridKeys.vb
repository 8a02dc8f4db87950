' Handles keys pressed on the sale-entry list grid, which identifies each bill by the entry number
' in its fifth cell (index 4). Escape resets row colours and returns focus to the start-date
' picker. Down previews the current bill's lines in a second grid. Enter and Delete open
' salewhosaleposjms as an owned form and fill its line grid and header fields from
' salewhosaledetail and saleentrywho: Enter in update mode, Delete in delete mode. Every line
' query goes through the shared cmd, reader and cnt members of connection, and each branch closes
' its reader after the read loop; after any key other than Escape, the sale form's label captions
' are set from the name it then shows.
Imports System.Data
Imports System.Data.OleDb
Partial Public Class salepointofsaleupdatejms
    Inherits Form

    ''' <summary>
    ''' Escape is tested first; the other keys each test e.KeyCode on their own. No branch sets
    ''' e.Handled, so the grid's own handling of each key still follows this handler.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown

        If e.KeyCode = Keys.Escape Then

            ' The loop visits every row in the grid's Rows collection, including the new-row line
            ' if the grid shows one.
            For index As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1 Step +1
                ' Only cells 0 to 4 are checked, so a row whose selection lies only in a later
                ' column counts as unselected.
                If DataGridView1registrationrpt.Rows(index).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(index).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(index).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(index).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(index).Cells(4).Selected = True Then
                    ' A row with any of those cells selected gets a white background. Every other
                    ' row gets black text, and its background is left as it was.
                    DataGridView1registrationrpt.Rows(index).DefaultCellStyle.BackColor = Color.White
                Else
                    DataGridView1registrationrpt.Rows(index).DefaultCellStyle.ForeColor = Color.Black
                End If


            Next


            DateTimePicker1start.Select()

        Else

            ' Down fills a preview grid with the current bill's lines without opening the sale
            ' form.
            If e.KeyCode = Keys.Down Then


                DataGridView1itemdetails.Show()

                DataGridView1itemdetails.Rows.Clear()   'details

                ' Unlike the later queries, the entry number goes in as a positional OleDb ?
                ' parameter, taking the raw cell value rather than passing it through Val.
                connection.cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,salefree,disper1 from salewhosaledetail  where entryno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(4).Value)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read = True

                    ' Quantity and free quantity share one text cell; for example, saleqty 10 and
                    ' salefree 2 show as "10+2".
                    DataGridView1itemdetails.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4) & "+" & connection.reader.Item(5), connection.reader.Item(6))

                End While

                connection.reader.Close()

            End If

            ' Showing Button2 and hiding Button4 and btndel puts the sale form in update mode,
            ' which lblupdate labels.
            If e.KeyCode = Keys.Enter Then ' update

                AddOwnedForm(salewhosaleposjms)
                salewhosaleposjms.Show()
                salewhosaleposjms.Button4.Hide()
                salewhosaleposjms.Button2.Show()
                salewhosaleposjms.btndel.Hide()
                salewhosaleposjms.lblupdate.Text = "UPDATE"

                'load items data

                If salewhosaleposjms.lblcalculation.Text = "A" Then
                    ' The three lblcalculation branches run the same query except for the ninth
                    ' selected column: amount for "A", onamt for "T" and netamt for "N". If the
                    ' label holds none of these letters, the sale grid is not cleared and keeps
                    ' any earlier rows.
                    Try
                        salewhosaleposjms.DataGridView1sale.Rows.Clear()
                        ' Val turns the cell into a number before it is spliced into the SQL, so
                        ' "12A" becomes 12 and non-numeric text becomes 0. Ordering by ascno keeps
                        ' the lines in their stored sequence.
                        connection.cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,amount,totaldis,onamt,gstamt,netamt,itemnotes,salefree,expirydate,seriesname,amount,godownbranch,actualrate,ascno from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " order by ascno asc", connection.cnt)
                        connection.reader = connection.cmd.ExecuteReader
                        While connection.reader.Read = True
                            ' Each grid row gets 22 cells from 21 columns. Reader items 0 to 14
                            ' fill cells 0 to 14 and cell 15 is always 0. Items 15 and 16 go to
                            ' cells 16 and 17, cell 18 repeats item 8, and items 18 to 20 fill
                            ' cells 19 to 21. Item 17 (amount) is read but not placed.
                            salewhosaleposjms.DataGridView1sale.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6), connection.reader.Item(7), connection.reader.Item(8), connection.reader.Item(9), connection.reader.Item(10), connection.reader.Item(11), connection.reader.Item(12), connection.reader.Item(13), connection.reader.Item(14), 0, connection.reader.Item(15), connection.reader.Item(16), connection.reader.Item(8), connection.reader.Item(18), connection.reader.Item(19), connection.reader.Item(20))

                        End While
                        connection.reader.Close()
                    Catch ex As Exception
                        ' A read error is shown, and the handler still goes on to load the header.
                        MsgBox(ex.Message)
                    End Try
                End If

                If salewhosaleposjms.lblcalculation.Text = "T" Then
                    Try
                        salewhosaleposjms.DataGridView1sale.Rows.Clear()
                        ' In "T" mode the ninth column is onamt, which also sits at index 10, so
                        ' onamt fills cells 8, 10 and 18.
                        connection.cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,onamt,totaldis,onamt,gstamt,netamt,itemnotes,salefree,expirydate,seriesname,amount,godownbranch,actualrate,ascno from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " order by ascno asc", connection.cnt)
                        connection.reader = connection.cmd.ExecuteReader
                        While connection.reader.Read = True
                            salewhosaleposjms.DataGridView1sale.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6), connection.reader.Item(7), connection.reader.Item(8), connection.reader.Item(9), connection.reader.Item(10), connection.reader.Item(11), connection.reader.Item(12), connection.reader.Item(13), connection.reader.Item(14), 0, connection.reader.Item(15), connection.reader.Item(16), connection.reader.Item(8), connection.reader.Item(18), connection.reader.Item(19), connection.reader.Item(20))

                        End While
                        connection.reader.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try


                End If

                If salewhosaleposjms.lblcalculation.Text = "N" Then
                    Try
                        salewhosaleposjms.DataGridView1sale.Rows.Clear()
                        ' In "N" mode the ninth column is netamt, which also sits at index 12, so
                        ' netamt fills cells 8, 12 and 18.
                        connection.cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,netamt,totaldis,onamt,gstamt,netamt,itemnotes,salefree,expirydate,seriesname,amount,godownbranch,actualrate,ascno from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " order by ascno asc", connection.cnt)
                        connection.reader = connection.cmd.ExecuteReader
                        While connection.reader.Read = True
                            salewhosaleposjms.DataGridView1sale.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6), connection.reader.Item(7), connection.reader.Item(8), connection.reader.Item(9), connection.reader.Item(10), connection.reader.Item(11), connection.reader.Item(12), connection.reader.Item(13), connection.reader.Item(14), 0, connection.reader.Item(15), connection.reader.Item(16), connection.reader.Item(8), connection.reader.Item(18), connection.reader.Item(19), connection.reader.Item(20))

                        End While
                        connection.reader.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If

                ' The item count is the sale grid's row count once loading has finished.
                salewhosaleposjms.lblnoofitem.Text = salewhosaleposjms.DataGridView1sale.Rows.Count()

                'load items data

                Try

                    ' The header is read through a DataSet fill rather than the shared reader, and
                    ' Val keeps the spliced entry number numeric.
                    Dim product As New DataSet
                    Dim entry As String
                    entry = "select * from saleentrywho where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                    Dim adaprod As OleDbDataAdapter = New OleDbDataAdapter(entry, connection.cnt)
                    Dim dbprod As OleDbCommandBuilder = New OleDbCommandBuilder(adaprod)
                    adaprod.Fill(product, "saleentrywho")

                    ' The header is read with select *, so every index here follows the column
                    ' order of saleentrywho; adding or moving a column there shifts every field
                    ' below. The cash, ship-to and GSTIN columns, which a wholesale bill's save
                    ' leaves null, are joined to "" so they show blank. Any failure, such as no
                    ' header row, leaves the fields before it filled and the rest unchanged,
                    ' because the Catch below is empty.
                    salewhosaleposjms.txtentryno.Text = product.Tables(0).Rows(0).Item(0)
                    ' The invoice number comes from the list grid's second cell rather than from
                    ' the header row. Header columns 1, 10, 15 to 17, 20 and 22 to 35 are never
                    ' shown.
                    salewhosaleposjms.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value 'invoice no
                    salewhosaleposjms.txtseries.Text = product.Tables(0).Rows(0).Item(2)
                    salewhosaleposjms.DateTimePicker3entry.Text = product.Tables(0).Rows(0).Item(3)
                    salewhosaleposjms.txttime.Text = product.Tables(0).Rows(0).Item(4)
                    salewhosaleposjms.txtname.Text = product.Tables(0).Rows(0).Item(5)
                    salewhosaleposjms.txtaddress1.Text = product.Tables(0).Rows(0).Item(6)
                    salewhosaleposjms.txtaddress2.Text = product.Tables(0).Rows(0).Item(7)
                    salewhosaleposjms.txtmobileno.Text = product.Tables(0).Rows(0).Item(8)
                    salewhosaleposjms.cmbsalesman.Text = product.Tables(0).Rows(0).Item(9)
                    salewhosaleposjms.txtamountfooter.Text = product.Tables(0).Rows(0).Item(11)
                    salewhosaleposjms.txtdisfooter.Text = product.Tables(0).Rows(0).Item(12)
                    salewhosaleposjms.txttaxamtfooter.Text = product.Tables(0).Rows(0).Item(13)
                    salewhosaleposjms.txtaddless.Text = product.Tables(0).Rows(0).Item(14)
                    salewhosaleposjms.txtrounded.Text = product.Tables(0).Rows(0).Item(18)
                    salewhosaleposjms.txtnetamt.Text = product.Tables(0).Rows(0).Item(19)
                    salewhosaleposjms.cmbbilltype.Text = product.Tables(0).Rows(0).Item(21)
                    salewhosaleposjms.txtonline.Text = product.Tables(0).Rows(0).Item(36)  'online
                    salewhosaleposjms.cmbonlinetype.Text = product.Tables(0).Rows(0).Item(37)  'onlinetype
                    salewhosaleposjms.txtcash.Text = "" & product.Tables(0).Rows(0).Item(38)  'cash
                    salewhosaleposjms.RichTextBox2shipto.Text = "" & product.Tables(0).Rows(0).Item(39)
                    salewhosaleposjms.txtgstno.Text = "" & product.Tables(0).Rows(0).Item(40)
                    connection.reader.Close()

                Catch ex As Exception

                End Try

            End If

            ' Delete opens the same form with only btndel visible and its line grid disabled, so
            ' the bill's lines can be viewed but not edited.
            If e.KeyCode = Keys.Delete Then

                AddOwnedForm(salewhosaleposjms)
                salewhosaleposjms.Show()
                salewhosaleposjms.Button4.Hide()
                salewhosaleposjms.Button2.Hide()

                salewhosaleposjms.btndel.Show()

                salewhosaleposjms.DataGridView1sale.Enabled = False

                'load items data

                Try
                    salewhosaleposjms.DataGridView1sale.Rows.Clear()
                    ' This load always uses the "A" column set, with amount as the ninth column,
                    ' whatever lblcalculation says. It has no order by, so line order is whatever
                    ' the database returns.
                    connection.cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,amount,totaldis,onamt,gstamt,netamt,itemnotes,salefree,expirydate,seriesname,amount,godownbranch,actualrate,ascno from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", connection.cnt)
                    connection.reader = connection.cmd.ExecuteReader
                    While connection.reader.Read = True
                        ' The grid rows use the same 22-cell layout as the update load, including
                        ' the fixed 0 in cell 15 and item 8 repeated in cell 18.
                        salewhosaleposjms.DataGridView1sale.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6), connection.reader.Item(7), connection.reader.Item(8), connection.reader.Item(9), connection.reader.Item(10), connection.reader.Item(11), connection.reader.Item(12), connection.reader.Item(13), connection.reader.Item(14), 0, connection.reader.Item(15), connection.reader.Item(16), connection.reader.Item(8), connection.reader.Item(18), connection.reader.Item(19), connection.reader.Item(20))

                    End While
                    connection.reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                'load items data

                Try

                    Dim product As New DataSet
                    Dim entry As String
                    entry = "select * from saleentrywho where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                    Dim adaprod As OleDbDataAdapter = New OleDbDataAdapter(entry, connection.cnt)
                    Dim dbprod As OleDbCommandBuilder = New OleDbCommandBuilder(adaprod)
                    adaprod.Fill(product, "saleentrywho")


                    ' The header mapping here matches the Enter branch's, so it depends on the
                    ' same column order. Failures are swallowed by the same empty Catch.
                    salewhosaleposjms.txtentryno.Text = product.Tables(0).Rows(0).Item(0)
                    salewhosaleposjms.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                    salewhosaleposjms.txtseries.Text = product.Tables(0).Rows(0).Item(2)
                    salewhosaleposjms.DateTimePicker3entry.Text = product.Tables(0).Rows(0).Item(3)
                    salewhosaleposjms.txttime.Text = product.Tables(0).Rows(0).Item(4)
                    salewhosaleposjms.txtname.Text = product.Tables(0).Rows(0).Item(5)
                    salewhosaleposjms.txtaddress1.Text = product.Tables(0).Rows(0).Item(6)
                    salewhosaleposjms.txtaddress2.Text = product.Tables(0).Rows(0).Item(7)
                    salewhosaleposjms.txtmobileno.Text = product.Tables(0).Rows(0).Item(8)
                    salewhosaleposjms.cmbsalesman.Text = product.Tables(0).Rows(0).Item(9)
                    salewhosaleposjms.txtamountfooter.Text = product.Tables(0).Rows(0).Item(11)
                    salewhosaleposjms.txtdisfooter.Text = product.Tables(0).Rows(0).Item(12)
                    salewhosaleposjms.txttaxamtfooter.Text = product.Tables(0).Rows(0).Item(13)
                    salewhosaleposjms.txtaddless.Text = product.Tables(0).Rows(0).Item(14)
                    salewhosaleposjms.txtrounded.Text = product.Tables(0).Rows(0).Item(18)
                    salewhosaleposjms.txtnetamt.Text = product.Tables(0).Rows(0).Item(19)
                    salewhosaleposjms.cmbbilltype.Text = product.Tables(0).Rows(0).Item(21)
                    salewhosaleposjms.txtonline.Text = product.Tables(0).Rows(0).Item(36)  'online
                    salewhosaleposjms.cmbonlinetype.Text = product.Tables(0).Rows(0).Item(37)  'onlinetype
                    salewhosaleposjms.txtcash.Text = "" & product.Tables(0).Rows(0).Item(38)  'cash
                    salewhosaleposjms.RichTextBox2shipto.Text = "" & product.Tables(0).Rows(0).Item(39)
                    salewhosaleposjms.txtgstno.Text = "" & product.Tables(0).Rows(0).Item(40)
                    connection.reader.Close()

                Catch ex As Exception

                End Try
            End If

            ' This check runs after every key other than Escape, including Down and keys with no
            ' branch, so it reads whatever name the sale form already holds. The match is exact
            ' and case-sensitive against five spellings, so "Cash sale" takes the Else path.
            If salewhosaleposjms.txtname.Text = "Cash Sale" Or salewhosaleposjms.txtname.Text = "Counter Sale" Or salewhosaleposjms.txtname.Text = "counter sale" Or salewhosaleposjms.txtname.Text = "CASH SALE" Or salewhosaleposjms.txtname.Text = "COUNTER SALE" Then
                ' For a cash or counter sale, Label11 reads Party Name and Label62 is shown as
                ' Address.
                salewhosaleposjms.Label11.Text = "Party Name"
                salewhosaleposjms.Label62.Show()
                salewhosaleposjms.Label62.Text = "Address"
            Else
                ' For any other name, Label62 is hidden and Label11 itself reads Address.
                salewhosaleposjms.Label62.Hide()
                salewhosaleposjms.Label11.Text = "Address"
            End If

        End If

    End Sub
End Class
