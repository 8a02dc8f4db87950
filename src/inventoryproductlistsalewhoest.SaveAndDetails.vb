' Adds products to the productname table and shows stock details for a product picked in the grid,
' all through the shared cnt connection, the cmd command and the reader. Button2_Click checks the
' form, rejects a product name already in the table, inserts the row and fills in the next serial
' number and barcode. iteminfodetals fills the detail labels from productname and from the first
' stockentry row of the selected grid product. fifobatchnoshow copies a batch with stock into the
' saleentrywhoest form. The shared reader must be closed before cmd runs another query on the same
' connection.
Imports System.Data.OleDb
Partial Public Class inventoryproductlistsalewhoest
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If cmbsaletax.Text = "" Or cmbsaletax.Text = " " Then
            MsgBox("<-- Please Select Purchase Tax -->")
            cmbsaletax.Select()
        ElseIf cmbpurtax.Text = "" Or cmbpurtax.Text = " " Then
            MsgBox("<-- Please Select Purchase Tax -->")
            cmbpurtax.Select()
        Else
            ' OrElse stops at an empty string, so an empty box is never compared with the number
            ' 0; either case sets the pack to 1.
            If txtpack2.Text = "" OrElse txtpack2.Text = 0 Then
                txtpack2.Text = 1
            End If
            If cmbunit.Text = "" Then
                MsgBox("<-- Please Select Unit Name -->")
                cmbunit.Select()
            ElseIf cmbproductname.Text = "" Then
                MsgBox("<-- Please Enter Product Name -->")
                cmbproductname.Select()
            ElseIf txtcompanyname.Text = "" Then
                MsgBox("<--- Please Select Company Name --->")
                txtcompanyname.Select()
            Else
                ' An open reader left from an earlier query on the shared connection would block
                ' the commands below, so it is closed first.
                reader.Close()
                Try
                    cmd = New OleDbCommand("select productname from productname where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", cmbproductname.Text)
                    reader = cmd.ExecuteReader
                    ' The query already filters on the name, so any row returned is a duplicate;
                    ' Exit Sub leaves before the confirmation and insert.
                    While reader.Read
                        If reader(0) = cmbproductname.Text Then
                            MsgBox(" <- Dublicate Product Name. ->")
                            Exit Sub
                        End If

                    End While
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Try
                        reader.Close()
                        ' OleDb binds parameters by position, so the 18 "?" marks (11, then 4,
                        ' then 3) take the array values below in order; the quoted and bare zeros
                        ' fill the columns in between.
                        cmd = New OleDbCommand("insert into productname values(?,?,?,?,?,?,?,?,?,?,?,'" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "',?,?,?,?,'" & 0 & "'," & 0 & "," & 0 & "," & 0 & ",?,?,?  )", cnt)
                        ' The order here must match the table's column order in the insert; moving
                        ' a value shifts every later column.
                        For Each value As String In New String() {txtserialno.Text, cmbgroup.Text, cmbproductname.Text, txtcompanyname.Text, txtmfg.Text, cmbunit.Text, txtpack1.Text, txtpack2.Text, txthsncode.Text, cmbpurtax.Text, cmbsaletax.Text, txtbarcodeno.Text, txtpackqty.Text, txtcomposition.Text, txtminqty.Text, txtcessper.Text, txtcessamt.Text, txtrackno.Text}
                            cmd.Parameters.AddWithValue("?", value)
                        Next
                        cmd.ExecuteNonQuery()
                        DataGridView1.Rows.Add(cmbproductname.Text, txtserialno.Text)
                        ' Gives the serial number for the next entry, one above the current
                        ' highest.
                        cmd = New OleDbCommand("select max(serialno)+1 from productname", cnt)
                        reader = cmd.ExecuteReader
                        While reader.Read
                            ' An empty table makes max return NULL, so numbering starts at 1.
                            ' Otherwise, with a highest serial of 41, the serial becomes 42 and
                            ' both barcode boxes become "42" & "000" & "42" = "42000042".
                            If IsDBNull(reader(0)) Then
                                txtserialno.Text = 1
                                txtserialno.Text = 1
                                txtbatchbarcode.Text = 1
                                txtbarcodeno.Text = 1
                            Else
                                txtserialno.Text = reader(0)
                                txtserialno.Text = reader(0)
                                txtbatchbarcode.Text = reader(0) & "000" & reader(0)
                                txtbarcodeno.Text = reader(0) & "000" & reader(0)
                            End If
                        End While
                        reader.Close()

                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                    ' Copied before the name box is cleared below, so the other form receives the
                    ' name just saved.
                    dischargesummary.cmbmedicine.Text = cmbproductname.Text
                    cmbgroup.Text = "GENERAL"
                    cmbproductname.Text = ""
                    TextBox1.Text = ""
                    txtmfg.Text = " "
                    cmbunit.Text = "PCS"
                    txtpack1.Text = 1
                    txtpack2.Text = 2
                    txthsncode.Text = 0
                    txtminqty.Text = 0
                    txtcomposition.Text = 0
                    txtcessamt.Text = 0
                    txtcessper.Text = 0
                    stockreportshort.Enabled = True
                    cmbgroup.Select()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each row with nonzero stock overwrites the same sale fields, so the batch shown is the last
    ''' row the provider returns; the query has no ORDER BY to fix which one that is.
    ''' </summary>
    Sub fifobatchnoshow()
        cmd = New OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock<>0", cnt)
        cmd.Parameters.AddWithValue("?", saleentrywhoest.txtproductname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            saleentrywhoest.txtbatchstock.Text = reader(0)
            saleentrywhoest.txtbatchno.Text = reader(1)
            saleentrywhoest.txtmrp.Text = reader(2)
            saleentrywhoest.txtsalerate.Text = reader(3)
            saleentrywhoest.txttax.Text = reader(4)
        End While
        reader.Close()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Owning the purchase form keeps it above this form and minimizes it along with this one.
        Me.AddOwnedForm(purchaseentry)
        purchaseentry.Show()
    End Sub

    Sub iteminfodetals()
        ' Labels are reset to placeholders first, so if a lookup finds no row and Rows(0) throws,
        ' the placeholders stay and only the message appears.
        If DataGridView1.Rows.Count > 0 Then
            Try
                lblhsncode.Text = "-"
                lblgstper.Text = "0"
                lblsalt.Text = "-"
                lblbarcode.Text = "-"
                lblperbox.Text = "0"
                lblconvpack.Text = "0"
                lblminqty.Text = "0"
                lblrackno.Text = "-"
                Dim ds3 As New DataSet
                Dim q3 As String
                q3 = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2,minqty,rackno from productname where productname=?"
                Dim dadcount3 As New OleDbDataAdapter(q3, cnt)
                ' Appending "" turns an empty cell value into an empty string, so the parameter is
                ' never Nothing.
                dadcount3.SelectCommand.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value & "")
                Dim cmbcount3 As New OleDbCommandBuilder(dadcount3)
                dadcount3.Fill(ds3, ("productname"))
                lblhsncode.Text = ds3.Tables(0).Rows(0).Item(0)
                lblgstper.Text = ds3.Tables(0).Rows(0).Item(1)
                lblsalt.Text = ds3.Tables(0).Rows(0).Item(2)
                lblbarcode.Text = ds3.Tables(0).Rows(0).Item(3)
                lblperbox.Text = ds3.Tables(0).Rows(0).Item(4)
                lblconvpack.Text = ds3.Tables(0).Rows(0).Item(5)
                lblminqty.Text = ds3.Tables(0).Rows(0).Item(6)
                lblrackno.Text = ds3.Tables(0).Rows(0).Item(7)


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                lblpurrate.Text = "-"
                lblsalerate.Text = "-"
                lblscheme.Text = "-"
                lblprofitper.Text = "-"
                lblnetpurrate.Text = "-"
                lblpurcost.Text = "-"

                ' The batch count decides whether rate labels are filled; with no batches they
                ' keep their "-" placeholders.
                cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read
                    If reader(0) > 0 Then
                        Dim ds As New DataSet
                        Dim q As String
                        q = "select purrate,salerate,scheme,disper,netpurrate,costrate from stockentry where productname=?"
                        Dim dadcount As New OleDbDataAdapter(q, cnt)
                        dadcount.SelectCommand.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value & "")
                        Dim cmbcount As New OleDbCommandBuilder(dadcount)
                        dadcount.Fill(ds, ("stockentry"))
                        ' Only the first stockentry row returned for the product supplies these
                        ' rates.
                        lblpurrate.Text = ds.Tables(0).Rows(0).Item(0)
                        lblsalerate.Text = ds.Tables(0).Rows(0).Item(1)
                        lblnetpurrate.Text = ds.Tables(0).Rows(0).Item(4)
                        lblpurcost.Text = ds.Tables(0).Rows(0).Item(5)
                        ' With purchase rate 80 and sale rate 100, the percent is (80 - 100) * 100
                        ' / 80 = -25 and the label reads "-25 (Profit Amt:.-20)". The subtraction
                        ' is done before the join because & binds more weakly than -.
                        lblprofitper.Text = Math.Round(Val(Val(lblpurrate.Text) - Val(lblsalerate.Text)) * 100 / Val(lblpurrate.Text), 2) & " (Profit Amt:." & Val(lblpurrate.Text) - Val(lblsalerate.Text) & ")"
                        lblscheme.Text = ds.Tables(0).Rows(0).Item(2) & " Dis%:" & ds.Tables(0).Rows(0).Item(3)

                    End If
                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
        ' Focus returns to the grid whether or not details were loaded.
        DataGridView1.Select()
    End Sub

    Private Sub GroupBox4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox4.Enter

    End Sub
End Class
