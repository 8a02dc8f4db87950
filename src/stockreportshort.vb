' Searches the product master in an OleDb database by prefix and shows each match's total stock in
' loose units, split into boxes and loose pieces for the current row. Button2_Click binds the
' product grid and fills that stock column. iteminfodetals then fills the detail labels for
' whatever row is current. Button8_Click opens the productnameentry form in update mode, filled
' from the selected product and its stock batches. All of them share the connection cnt and the
' command and reader fields cmd and reader, so each reader must be closed before the next command
' runs.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Partial Public Class stockreportshort
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView1productlist As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents lblsearch As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblscheme As System.Windows.Forms.Label
    Friend WithEvents lblrackno As System.Windows.Forms.Label
    Friend WithEvents lblconvpack As System.Windows.Forms.Label
    Friend WithEvents lblperbox As System.Windows.Forms.Label
    Friend WithEvents lblbarcode As System.Windows.Forms.Label
    Friend WithEvents lblprofitper As System.Windows.Forms.Label
    Friend WithEvents lblsalerate As System.Windows.Forms.Label
    Friend WithEvents lblpurrate As System.Windows.Forms.Label
    Friend WithEvents lblsalt As System.Windows.Forms.Label
    Friend WithEvents lblgstper As System.Windows.Forms.Label
    Friend WithEvents lblhsncode As System.Windows.Forms.Label
    Friend WithEvents lblminqty As System.Windows.Forms.Label
    Friend WithEvents lblserialno As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents lblmrprate As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Column index of the grid's current cell at the last search. It stays at its old value when
    ''' the grid has no rows, so the previous search mode carries over.
    ''' </summary>
    Dim curcell As Integer
    ''' <summary>
    ''' Set to 1 at the start of every search and tested to choose which query block binds the grid.
    ''' </summary>
    Dim likeproduct As Decimal
    ''' <summary>
    ''' Rebinds the product grid from the text in lblsearch, fills column 6 with each product's
    ''' stock in loose units, and writes the current row's box and loose split into TextBox1.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            likeproduct = 1
            If suggest.sign = 0 Then
                If DataGridView1productlist.Rows.Count > 0 Then
                    ' The column the user is on picks the search field: 0 searches by product
                    ' name, 3 by company name.
                    curcell = DataGridView1productlist.CurrentCell.ColumnIndex
                End If

                ' Product-name search runs only when suggest.sign is 0.
                If curcell = 0 Then
                    If likeproduct = 0 Then
                        Dim cmd As OleDbCommandBuilder
                        Dim da As OleDbDataAdapter
                        Dim ds As DataSet
                        ds = New DataSet
                        Dim SSQL As String
                        SSQL = "SELECT distinct p.productname,0,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,P.serialno,0 from productname p where p.productname like ?"
                        da = New OleDbDataAdapter(SSQL, cnt)
                        ' The trailing % makes this a prefix match, so "PARA" finds every product
                        ' whose name starts with PARA.
                        da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                        cmd = New OleDbCommandBuilder(da)
                        da.Fill(ds, "stockentry")
                        DataGridView1productlist.Columns(0).Width = 300
                        If DataGridView1productlist.Rows.Count > 0 Then
                            DataGridView1productlist.CurrentCell = DataGridView1productlist.Rows(0).Cells(0)
                        End If
                    Else
                        Dim cmd As OleDbCommandBuilder
                        Dim da As OleDbDataAdapter
                        Dim ds As New DataSet
                        Dim SSQL As String
                        SSQL = "SELECT  distinct p.productname,0,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,P.serialno,0 from productname p where p.productname like ?"
                        da = New OleDbDataAdapter(SSQL, cnt)
                        da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                        cmd = New OleDbCommandBuilder(da)
                        da.Fill(ds, "stockentry")
                        ' The literal 0 columns become grid columns 1 and 6, which later code
                        ' relabels and fills.
                        DataGridView1productlist.DataSource = ds.Tables(0)
                        DataGridView1productlist.Columns(0).Width = 300
                        If DataGridView1productlist.Rows.Count > 0 Then
                            ' Moving to row 0 makes CurrentRow the first result, which the packing
                            ' query further down reads.
                            DataGridView1productlist.CurrentCell = DataGridView1productlist.Rows(0).Cells(0)
                        End If
                    End If
                End If
            End If

            ' Company-name search is not gated by suggest.sign, so it runs whenever the current
            ' column was 3.
            If curcell = 3 Then
                If likeproduct = 0 Then
                    Dim cmd As OleDbCommandBuilder
                    Dim da As OleDbDataAdapter
                    Dim ds As DataSet
                    ds = New DataSet
                    Dim SSQL As String
                    SSQL = "SELECT distinct p.productname,0,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,P.serialno,0 from productname p where p.companyname like ?"
                    da = New OleDbDataAdapter(SSQL, cnt)
                    da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                    cmd = New OleDbCommandBuilder(da)
                    da.Fill(ds, "stockentry")
                    DataGridView1productlist.Columns(0).Width = 300
                    If DataGridView1productlist.Rows.Count > 0 Then
                        DataGridView1productlist.CurrentCell = DataGridView1productlist.Rows(0).Cells(3)
                    End If
                Else
                    Dim cmd As OleDbCommandBuilder
                    Dim da As OleDbDataAdapter
                    Dim ds As New DataSet
                    Dim SSQL As String
                    SSQL = "SELECT  distinct p.productname,0,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,P.serialno,0 from productname p where p.companyname like ?"
                    da = New OleDbDataAdapter(SSQL, cnt)
                    da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                    cmd = New OleDbCommandBuilder(da)
                    da.Fill(ds, "stockentry")
                    DataGridView1productlist.DataSource = ds.Tables(0)
                    DataGridView1productlist.Columns(0).Width = 300
                    If DataGridView1productlist.Rows.Count > 0 Then
                        ' Focus stays in the company column so the next search uses the same mode.
                        DataGridView1productlist.CurrentCell = DataGridView1productlist.Rows(0).Cells(3)
                    End If
                End If


            End If
        Catch ex As Exception
            ' After an error the code below still runs against whatever the grid already holds.
            MsgBox(ex.Message)
        End Try
        ' Column 1 is the constant 0 column. Column 6 receives the computed loose total below.
        DataGridView1productlist.Columns(1).HeaderText = "Qty-Loose"
        DataGridView1productlist.Columns(6).HeaderText = "Loose"


        If DataGridView1productlist.Rows.Count > 0 Then
            ' Closes the shared reader before it is reassigned, because each command below opens a
            ' new reader on the same connection.
            reader.Close()
            For j As Integer = 0 To DataGridView1productlist.Rows.Count - 1
                ' One aggregate query per grid row, keyed by the product name in column 0.
                cmd = New OleDbCommand("select sum(oppqty*packqty),sum(opploose),sum(packqty) from stockentry s,productname p where p.productname=s.productname and s.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1productlist.Rows(j).Cells(0).Value))

                reader = cmd.ExecuteReader()
                While reader.Read

                    ' With no stockentry rows the sums come back as DBNull, so the total is shown
                    ' as 0.
                    If IsDBNull(reader(0)) Then

                        DataGridView1productlist.Rows(j).Cells(6).Value = 0

                    Else

                        ' Total loose units are boxes times pack size plus loose pieces. For
                        ' example, oppqty 3 with packqty 10 and opploose 4 gives 34.
                        DataGridView1productlist.Rows(j).Cells(6).Value = Val(reader(0)) + Val(reader(1))

                    End If
                End While
                reader.Close()
            Next

            Try
                Dim strpureturned As String
                strpureturned = ""
                ' Reads the pack size (packqty) for the current row's product. The loop below uses
                ' it to split the loose total into boxes.
                cmd = New OleDbCommand("select 1,pr.packqty from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1productlist.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        If DataGridView1productlist.CurrentRow.Cells(1).Value = "" Then
                            DataGridView1productlist.CurrentRow.Cells(0).Value = ""
                        Else
                            DataGridView1productlist.CurrentRow.Cells(0).Value = 0
                        End If


                    Else
                        If reader(0) = 0 Then
                            If DataGridView1productlist.CurrentRow.Cells(1).Value = "" Then
                                DataGridView1productlist.CurrentRow.Cells(0).Value = ""
                            Else
                                DataGridView1productlist.CurrentRow.Cells(0).Value = 0
                            End If

                        Else
                            Dim strpur As String
                            Dim box As Integer
                            Dim loose As Integer
                            strpur = ""
                            box = 0
                            loose = 0
                            ' Counts up through the loose total one unit at a time. Each time the
                            ' counter reaches the pack size, a full box is added and the counter
                            ' restarts.
                            For i As Double = 0 To Val(DataGridView1productlist.CurrentRow.Cells(6).Value) - 1
                                loose = loose + 1
                                ' A pack size of 0 is never reached, because loose is at least 1
                                ' when compared. Then box stays 0 and loose ends at the full
                                ' total.
                                If loose = reader(1) Then
                                    box = box + 1
                                    loose = 0

                                End If

                            Next
                            ' For example, a total of 25 with pack size 10 gives box 2 and loose
                            ' 5, shown as "2 - 5".
                            strpur = box & " - " & loose
                            TextBox1.Text = strpur


                        End If
                    End If
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' The second grid is emptied on every search that returns rows.
            DataGridView2.Rows.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Fills the product detail labels and the rate labels for the grid's current row, then returns
    ''' focus to the grid.
    ''' </summary>
    Sub iteminfodetals()
        If DataGridView1productlist.Rows.Count > 0 Then
            Try

                ' Resetting to "-" first means a failed lookup leaves dashes rather than the
                ' previous product's values.
                lblhsncode.Text = "-"
                lblgstper.Text = "-"
                lblsalt.Text = "-"
                lblbarcode.Text = "-"
                lblperbox.Text = "-"
                lblconvpack.Text = "-"
                lblrackno.Text = "-"
                lblminqty.Text = "-"
                lblmrprate.Text = "-"
                lblserialno.Text = "-"


                Dim dt1 As New DataSet
                Dim stritem As String
                ' Column order here fixes the mapping below: item 0 goes to the HSN label and item
                ' 8 to the serial label.
                stritem = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2,minqty,rackno,serialno from productname where productname=?"

                Dim adp1 As OleDbDataAdapter
                adp1 = New OleDbDataAdapter(stritem, cnt)
                adp1.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView1productlist.CurrentRow.Cells(0).Value))
                Dim cmd1 As OleDbCommandBuilder
                cmd1 = New OleDbCommandBuilder(adp1)
                adp1.Fill(dt1, "productname")
                ' With no matching product, Rows(0) throws, the catch shows the message, and the
                ' labels keep their dashes.
                lblhsncode.Text = dt1.Tables(0).Rows(0).Item(0)
                lblgstper.Text = dt1.Tables(0).Rows(0).Item(1)
                lblsalt.Text = dt1.Tables(0).Rows(0).Item(2)
                lblbarcode.Text = dt1.Tables(0).Rows(0).Item(3)
                lblperbox.Text = dt1.Tables(0).Rows(0).Item(4)
                lblconvpack.Text = dt1.Tables(0).Rows(0).Item(5)
                lblminqty.Text = dt1.Tables(0).Rows(0).Item(6)
                lblrackno.Text = dt1.Tables(0).Rows(0).Item(7)
                lblserialno.Text = dt1.Tables(0).Rows(0).Item(8)


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try

                lblpurrate.Text = "-"
                lblsalerate.Text = "-"
                lblscheme.Text = "-"
                lblprofitper.Text = "-"



                ' Counting batches first avoids the rate lookup when the product has no stock
                ' entries.
                cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1productlist.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader()
                While reader.Read()
                    ' Rates are read only when at least one batch exists.
                    If reader(0) > 0 Then
                        Dim dt As New DataSet
                        Dim str As String

                        str = "select purrate,salerate,scheme,disper,mrprate from stockentry where productname=?"

                        Dim adp As OleDbDataAdapter
                        adp = New OleDbDataAdapter(str, cnt)
                        adp.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView1productlist.CurrentRow.Cells(0).Value))
                        Dim cmd As OleDbCommandBuilder
                        cmd = New OleDbCommandBuilder(adp)
                        adp.Fill(dt, "stockentry")
                        ' Rates come from the first stockentry row returned for the product, with
                        ' no ordering applied.
                        lblpurrate.Text = dt.Tables(0).Rows(0).Item(0)
                        lblsalerate.Text = dt.Tables(0).Rows(0).Item(1)
                        lblmrprate.Text = dt.Tables(0).Rows(0).Item(4)
                        ' The percentage is (salerate - purrate) * 100 / purrate, rounded to 2
                        ' places. For example, purrate 100 and salerate 120 give 20 and "Profit
                        ' Amt:.20". Val returns Double, so a purrate of 0 gives Infinity or NaN
                        ' and no exception.
                        lblprofitper.Text = Math.Round(Val(Val(lblsalerate.Text) - Val(lblpurrate.Text)) * 100 / Val(lblpurrate.Text), 2) & " (Profit Amt:." & Val(lblsalerate.Text) - Val(lblpurrate.Text) & ")"
                        ' Shows the scheme text followed by the discount percent, as in "scheme
                        ' Dis%:disper".
                        lblscheme.Text = dt.Tables(0).Rows(0).Item(2) & " Dis%:" & dt.Tables(0).Rows(0).Item(3)
                    End If
                End While
                reader.Close()
            Catch ex As Exception
                ' Closes the reader on failure so later commands on the shared connection can open
                ' their own.
                If reader IsNot Nothing Then reader.Close()
                MsgBox(ex.Message)
            End Try
        End If

        ' Returns keyboard focus to the product grid after the labels are filled.
        DataGridView1productlist.Select()

    End Sub

    ''' <summary>
    ''' Shows productnameentry as a form owned by this one.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(productnameentry)
        productnameentry.Show()
    End Sub

    ''' <summary>
    ''' After a Yes answer, opens productnameentry in update mode and fills its fields, its
    ''' opening-stock grid and its box-quantity lock from the selected product.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MsgBox("DO YOU WANT TO PRODUCT UPDATE -------->", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = vbYes Then
            Try


                Me.AddOwnedForm(productnameentry)
                productnameentry.Show()
                ' Also enables the pack box on the purchaseentry form.
                purchaseentry.txtboxpack.Enabled = True
                productnameentry.CheckBox3.Enabled = False
                productnameentry.Button1.Show()
                productnameentry.Button3.Show()
                productnameentry.Button7.Hide()
                productnameentry.Label3.Text = "Hindi Name:"

                Dim dt1 As New DataSet
                Dim stritem As String
                ' The fields below are read by column position from select *, so they depend on
                ' the productname table's column order.
                stritem = "select * from productname where productname=?"

                Dim adp1 As OleDbDataAdapter
                adp1 = New OleDbDataAdapter(stritem, cnt)
                adp1.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView1productlist.CurrentRow.Cells(0).Value))
                Dim cmd1 As OleDbCommandBuilder
                cmd1 = New OleDbCommandBuilder(adp1)
                adp1.Fill(dt1, "productname")
                productnameentry.txtserialno.Text = dt1.Tables(0).Rows(0).Item(0)
                productnameentry.cmbgroup.Text = dt1.Tables(0).Rows(0).Item(1)
                productnameentry.cmbproductname.Text = dt1.Tables(0).Rows(0).Item(2)
                productnameentry.txtproductnamedit.Text = dt1.Tables(0).Rows(0).Item(2)
                productnameentry.txtcompanyname.Text = dt1.Tables(0).Rows(0).Item(3)
                productnameentry.txtmfg.Text = dt1.Tables(0).Rows(0).Item(4)
                productnameentry.cmbunit.Text = dt1.Tables(0).Rows(0).Item(5)
                productnameentry.txtpack1.Text = dt1.Tables(0).Rows(0).Item(6)
                productnameentry.txtpack2loose.Text = dt1.Tables(0).Rows(0).Item(7)
                productnameentry.txtoldpack.Text = dt1.Tables(0).Rows(0).Item(7)
                productnameentry.txthsncode.Text = dt1.Tables(0).Rows(0).Item(8)
                productnameentry.cmbpurtax.Text = dt1.Tables(0).Rows(0).Item(9)
                productnameentry.cmbsaletax.Text = dt1.Tables(0).Rows(0).Item(10)
                productnameentry.cmbmedicinework2.Text = dt1.Tables(0).Rows(0).Item(11)
                productnameentry.cmbdays.Text = dt1.Tables(0).Rows(0).Item(12)
                productnameentry.cmbtime.Text = dt1.Tables(0).Rows(0).Item(13)
                productnameentry.cnbdose.Text = dt1.Tables(0).Rows(0).Item(14)
                productnameentry.txtbarcodeno.Text = dt1.Tables(0).Rows(0).Item(15)
                productnameentry.txtboxqty.Text = dt1.Tables(0).Rows(0).Item(16)
                productnameentry.txtcomposition.Text = dt1.Tables(0).Rows(0).Item(17)
                productnameentry.txtminqty.Text = dt1.Tables(0).Rows(0).Item(18)
                ' Items 19 to 21 are not copied to the entry form.
                productnameentry.txtsalerate.Text = dt1.Tables(0).Rows(0).Item(22)
                productnameentry.txtcessper.Text = dt1.Tables(0).Rows(0).Item(23)
                productnameentry.txtcessamt.Text = dt1.Tables(0).Rows(0).Item(24)
                productnameentry.txtrackno.Text = dt1.Tables(0).Rows(0).Item(25)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Lists every stock batch of the product in the entry form's opening grid, one grid
            ' row per stockentry row.
            Try
                productnameentry.CheckBox3.Checked = True
                productnameentry.CheckBox3.Enabled = True
                productnameentry.GroupBox4.Show()
                productnameentry.DataGridView1opening.Rows.Clear()
                cmd = New OleDbCommand("select batchno,oppqty,opploose,mrprate,salerate,traderate,purrate,expirydate from stockentry where productname=?", cnt)
                ' Keys on the name copied into txtproductnamedit above. If that step failed,
                ' whatever text the box already held is used.
                cmd.Parameters.AddWithValue("?", productnameentry.txtproductnamedit.Text)
                reader = cmd.ExecuteReader()
                While reader.Read()
                    productnameentry.DataGridView1opening.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' This runs only on a Yes answer. Any stock row for the
            ' product disables editing of the box quantity.
            cmd = New OleDbCommand("select productname from stockentry where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1productlist.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader()
            While reader.Read()
                productnameentry.txtboxqty.Enabled = False
            End While
            reader.Close()

            ' Set only on a Yes answer.
            productnameentry.lblproductutentrytype.Text = "UPDATE.PRODUCT"
        End If
    End Sub

    ''' <summary>
    ''' Pressing Shift opens the details group box and loads the current product's details into it.
    ''' </summary>
    Private Sub txtprosuctnamesearch_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.ShiftKey Then
            GroupBox3.Show()
            iteminfodetals()
        End If
    End Sub


End Class
