' Deletes a wholesale estimate bill, returns to the day's wholesale sale list, fills the entry
' boxes from a scanned barcode, and lists an item's past sale lines. Every method runs its queries
' on the class's cnt connection through the shared cmd and reader fields, closing reader between
' queries. Deletion follows a fixed order: permission check, stock restore from the detail lines,
' a log row, then removal of the header and detail rows. The barcode lookup fills the boxes
' directly for a single batch, or opens a batch grid for a choice when there are several.
Imports System.Data.OleDb

Partial Public Class estimateoutwhosalepos
    Inherits System.Windows.Forms.Form

    Private Sub btndel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndel.Click
        Dim MsgBoxresult As Boolean

        Try

            ' The delete lock is per user: a saledelmed value of 0 in userlock allows deletion,
            ' and any other value shows the lock message. Only the first matching row is acted on,
            ' because the loop ends with Exit While. If the user has no row, nothing happens and
            ' the form stays open.
            cmd = New OleDbCommand("select saledelmed from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", accountwork.txtusername.Text)

            reader = cmd.ExecuteReader()
            While reader.Read()
                If reader.Item(0) = 0 Then
                    ' Answering No skips the deletion but still reaches the Close below, so the
                    ' form closes either way.
                    MsgBoxresult = MsgBox("DO YOU WANT TO BILL DELETE : " & txtentryno.Text & " ", MsgBoxStyle.Information + vbYesNo) = Microsoft.VisualBasic.MsgBoxResult.Yes

                    If MsgBoxresult Then

                        reader.Close()
                        ' Detail lines are read here, before they are deleted further down,
                        ' because they hold the quantities to give back to stock.
                        cmd = New OleDbCommand("select saleqty,salefree,productname,batchno from salewholsaleestmatedetail where entryno=?", cnt)
                        cmd.Parameters.AddWithValue("@entryno", Val(txtentryno.Text))
                        reader = cmd.ExecuteReader()
                        While reader.Read()

                            ' Both paid and free quantities go back to stock. Arithmetic + binds
                            ' tighter than &, so Val(saleqty)+Val(salefree) is summed before it is
                            ' joined into the text: 5 sold and 1 free gives "totalstock + 6". Only
                            ' the stockentry row with the same product and batch changes.
                            cmd = New OleDbCommand("update stockentry set totalstock=totalstock" & " + " & Val(reader.Item(0)) + Val(reader.Item(1)) & " where productname=? and batchno=?", cnt)
                            cmd.Parameters.AddWithValue("@productname", Convert.ToString(reader.Item(2)))
                            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(reader.Item(3)))
                            cmd.ExecuteNonQuery()

                        End While

                        reader.Close()
                        ' The log row is built from the form's boxes while they still show the
                        ' bill. Placeholders are filled by position, so the order of the
                        ' AddWithValue calls below must match the userwork columns that follow the
                        ' two fixed values.
                        cmd = New OleDbCommand("insert into userwork values('POS-SALE EST','DELETE',?,?,?,?,?,?,?,? )", cnt)
                        cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
                        cmd.Parameters.AddWithValue("@entrydate", DateTimePicker3entry.Text)
                        cmd.Parameters.AddWithValue("@billno", txtentryno.Text)
                        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
                        cmd.Parameters.AddWithValue("@netamt", Val(txtnetamt.Text))
                        cmd.Parameters.AddWithValue("@username", accountwork.lblusername.Text)
                        cmd.Parameters.AddWithValue("@worktime", accountwork.lbltime.Text)
                        cmd.Parameters.AddWithValue("@workdate", accountwork.DATETIMEPIKER1today.Value.ToShortDateString)
                        cmd.ExecuteNonQuery()
                        ' The header row is removed first, then the detail lines, both matched by
                        ' the numeric entry number.
                        cmd = New OleDbCommand("delete from saleentrywhoest where entryno=?", cnt)
                        cmd.Parameters.AddWithValue("@entryno", Val(txtentryno.Text))
                        cmd.ExecuteNonQuery()
                        cmd = New OleDbCommand("delete from salewholsaleestmatedetail where entryno=?", cnt)
                        cmd.Parameters.AddWithValue("@entryno", Val(txtentryno.Text))
                        cmd.ExecuteNonQuery()
                        ' The party's dues are recomputed from the bills left once this one is gone.
                        accountbalace()

                    End If
                Else
                    ' Exit Sub still runs the Finally block, which closes the reader.
                    MsgBox("< Sorry Bill Delete Lock,Please Open Admin -->")
                    Exit Sub
                End If
                reader.Close()
                Me.Close()
                Exit While
            End While


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If reader IsNot Nothing Then reader.Close()
        End Try

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try

            salepointofsaleupdate.txtnetamt.Text = 0
            salepointofsaleupdate.DataGridView1registrationrpt.Rows.Clear()
            ' Both ends of BETWEEN use the homepage's today date, so only that day's wholesale
            ' bills load, newest entry first. The date is written as a #MM-dd-yyyy# literal inside
            ' the SQL text.
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0 from saleentrywho where invdate between #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# order by entryno desc", cnt)
            reader = cmd.ExecuteReader()
            While reader.Read()

                salepointofsaleupdate.DataGridView1registrationrpt.Rows.Add({reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8)})
                ' Running total of netamt: bills of 250 and 100 leave 350 in the box, which was
                ' reset to 0 above.
                salepointofsaleupdate.txtnetamt.Text = Val(salepointofsaleupdate.txtnetamt.Text) + reader(2)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The form closes even when loading failed.
        Me.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Cmbbgroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Expects txtproductname to hold a barcode and reader to be an existing object, since the
    ''' first step closes it. A barcode with no product row makes Rows(0) raise an exception, which
    ''' is not caught here.
    ''' </summary>
    Sub barcodebillset()

        reader.Close()
        Dim ds As New DataSet
        Dim l As String = "select productname,saletax from productname  where barcodeno=?"
        Dim dataadapterarea1 As OleDbDataAdapter = New OleDbDataAdapter(l, cnt)
        dataadapterarea1.SelectCommand.Parameters.AddWithValue("@barcodeno", txtproductname.Text)
        Dim commandbuilderarea As OleDbCommandBuilder = New OleDbCommandBuilder(dataadapterarea1)
        dataadapterarea1.Fill(ds, "productname")
        ' The barcode in the box is replaced by the product name, which the batch queries below
        ' match on.
        txtproductname.Text = ds.Tables(0).Rows(0).Item(0)
        txttaxper.Text = ds.Tables(0).Rows(0).Item(1)
        txtsalerate.Select()
        txtqty.Text = 1

        cmd = New OleDbCommand("select count(s.batchno) from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
        cmd.Parameters.AddWithValue("@productname", txtproductname.Text)
        reader = cmd.ExecuteReader()
        While reader.Read()
            ' More than one stock batch means the user must pick one, so the batch grid is filled
            ' and focused and the method returns.
            If reader.Item(0) > 1 Then
                GroupBox7batchdetails.Show()
                DataGridView4posgride.Show()
                DataGridView4batch.Show()
                DataGridView4batch.Rows.Clear()
                cmd = New OleDbCommand("select batchno,totalstock,mrprate,SaleRate,purrate,traderate,scheme,expirydate from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", txtproductname.Text)
                reader = cmd.ExecuteReader()
                While reader.Read

                    DataGridView4batch.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))

                End While
                reader.Close()
                DataGridView4posgride.Hide()
                GroupBox7itemgride.Hide()
                DataGridView4batch.Select()
                Exit Sub


            Else
                reader.Close()
                ' With one batch, or none, the entry boxes are filled directly from the joined
                ' stock row.
                cmd = New OleDbCommand("select s.batchno,s.mrprate,s.salerate,p.productname,s.totalstock from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", txtproductname.Text)
                reader = cmd.ExecuteReader()

                While reader.Read

                    ' A null batch number shows "-" and leaves the MRP, rate and stock boxes
                    ' unchanged.
                    If IsDBNull(reader.Item(0)) Then
                        txtbatchno.Text = "-"

                    Else
                        txtbatchno.Text = reader(0)
                        txtmrp.Text = reader(1)
                        salerateitem = reader(2)
                        txtsalerate.Text = reader(2)
                        lblstocktotal.Text = reader(4)

                        txtqty.Select()
                        txtqty.Text = 1

                        ' When incusiverate is 1, the stored rate includes tax, so the tax share
                        ' is taken out. For example, 118 at 18% gives 118 - 118*18/118 = 100.
                        If incusiverate = 1 Then
                            txtsalerate.Text = Math.Round(Val(salerateitem) - Val(Val(salerateitem) * Val(txttaxper.Text) / Val(100 + Val(txttaxper.Text))), 2)
                        End If
                    End If


                End While
                reader.Close()
                Exit Sub
            End If

        End While
        ' Reached only if the count query returns no row, because both branches above exit.
        DataGridView3.Hide()
    End Sub

    ''' <summary>
    ''' Lists one product's sale lines for the party in txtname. Wholesale bill lines come first,
    ''' tagged SALE-W, then estimate lines, tagged SALE-WEO. Each line is shown as product :
    ''' qty+free.
    ''' </summary>
    Sub partyanditemsaledet()
        DataGridView1.Rows.Clear()
        DataGridView1.Show()

        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and s.productname=? and s.accountname=? ", cnt)
        ' Prefixing "" turns an empty cell value (Nothing) into an empty string parameter.
        cmd.Parameters.AddWithValue("@productname", "" & DataGridView3.CurrentRow.Cells(0).Value)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        reader = cmd.ExecuteReader()
        While reader.Read
            DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "SALE-W")

        End While
        reader.Close()



        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and s.productname=? and s.accountname=?", cnt)
        cmd.Parameters.AddWithValue("@productname", "" & DataGridView3.CurrentRow.Cells(0).Value)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        reader = cmd.ExecuteReader()
        While reader.Read
            DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "SALE-WEO")

        End While
        reader.Close()

    End Sub


    ''' <summary>
    ''' Same two-part listing as partyanditemsaledet but across every party, with wholesale lines
    ''' tagged W.
    ''' </summary>
    Sub productsalesingle()
        DataGridView1.Rows.Clear()
        DataGridView1.Show()

        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and s.productname=?", cnt)
        cmd.Parameters.AddWithValue("@productname", "" & DataGridView3.CurrentRow.Cells(0).Value)
        reader = cmd.ExecuteReader()
        While reader.Read
            DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "W")

        End While
        reader.Close()
        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and s.productname=?", cnt)
        cmd.Parameters.AddWithValue("@productname", "" & DataGridView3.CurrentRow.Cells(0).Value)
        reader = cmd.ExecuteReader()
        While reader.Read
            DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "SALE-WEO")

        End While
        reader.Close()

    End Sub
End Class
