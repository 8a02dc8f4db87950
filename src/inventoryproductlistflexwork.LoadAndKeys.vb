' Implements a product picker form. DataGridView1 lists product names; column 1 holds stock,
' column 2 the sale rate and column 3 the unit. On Enter, the chosen row is copied into
' saleflexentry and focus returns there. The stock total that SelectionChanged keeps in lblqtydata
' decides how Enter and productbatchdetailswho continue. Load reads the salessetup flags, proposes
' the next serial and barcode, and can refresh stock from stockentry. F3 opens a keyboard-driven
' new-product panel, and F4 opens productnameentry filled from the current row.
Imports System.Data.OleDb
Partial Public Class inventoryproductlistflexwork
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each key test is independent. Shift shows the info panel, Escape returns to sale entry,
    ''' Enter hands the row over, F3 opens the group panel and F4 opens the edit form.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.ShiftKey Then
            Label2.Text = "Total Qty:."
            GroupBox4.Show()
            Call iteminfodetals()
        End If


        If e.KeyCode = Keys.Escape Then
            ' A disabled form's controls cannot take focus, so saleflexentry is enabled first so
            ' that Select can land in its product name box.
            saleflexentry.Enabled = True
            saleflexentry.txtproductname.Select()
            Me.Close()

        End If


        If e.KeyCode = Keys.Enter Then
            ' With no rows, CurrentRow is Nothing, so only a message is shown and no cells are
            ' read.
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("< --- Please Add Product Name --->")

            Else
                ' The name, sale rate and unit come from cells 0, 2 and 3. Cell 1 holds stock and
                ' is not copied.
                saleflexentry.txtproductname.Text = DataGridView1.CurrentRow.Cells(0).Value
                saleflexentry.txtsalerate.Text = DataGridView1.CurrentRow.Cells(2).Value
                saleflexentry.Label64.Text = DataGridView1.CurrentRow.Cells(3).Value

                If DataGridView1.Rows.Count > 0 Then
                    ' A SELF_PRODUCT row goes straight back to the product name box and closes,
                    ' skipping the height and PCS handling below.
                    If DataGridView1.CurrentRow.Cells(0).Value <> "SELF_PRODUCT" Then
                        saleflexentry.txtheight.Select()


                    Else

                        saleflexentry.Enabled = True
                        saleflexentry.txtproductname.Select()
                        Me.Close()
                        Exit Sub

                    End If

                End If


                saleflexentry.txtproductname.BackColor = Color.White
                saleflexentry.Enabled = True
                ' lblqtydata holds the summed stock set on selection change, and "0" means no
                ' stock rows were found. Both batchcount branches select the height box and close.
                If lblqtydata.Text <> "0" Then
                    If batchcount = 1 Then
                        saleflexentry.txtheight.Select()
                        Me.Close()
                    Else

                        saleflexentry.txtheight.Select()
                        Me.Close()
                    End If

                Else
                    Me.Close()

                    saleflexentry.txtheight.Select()


                    ' With zero stock, the height box is highlighted. For a PCS unit, height and
                    ' txtwight both become "1" and focus jumps to the sale rate, so a piece item
                    ' needs no dimensions typed.
                    saleflexentry.txtheight.BackColor = Color.GreenYellow
                    If saleflexentry.Label64.Text = "PCS" Then
                        saleflexentry.txtheight.Text = "1"
                        saleflexentry.txtwight.Text = "1"
                        saleflexentry.txtsalerate.Select()
                    End If

                End If

            End If
        End If

        If e.KeyCode = Keys.F3 Then
            GroupBox1.Show()
            cmbgroup.Select()

        End If


        ' F4 has three steps: fill productnameentry from the productname record of the current
        ' row, then fill its batch and rate boxes from stockentry, then disable txtboxqty if the
        ' product already appears in stockentry.
        If e.KeyCode = Keys.F4 Then
            Dim dbcommand As OleDbCommandBuilder
            Dim dbdataadapter As OleDbDataAdapter
            Dim ds As DataSet

            Dim str As String

            ' As an owned form, productnameentry stays in front of this form and closes with it.
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()
            Try
                productnameentry.Button1.Show()
                productnameentry.Button3.Show()
                productnameentry.Button7.Hide()
                ds = New DataSet
                str = "select * from productname where productname=?"
                dbdataadapter = New OleDbDataAdapter(str, cnt)
                dbdataadapter.SelectCommand.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                dbcommand = New OleDbCommandBuilder(dbdataadapter)
                dbdataadapter.Fill(ds, "productname")
                ' The item indices follow the column order of the productname table. If no record
                ' matches, Rows(0) throws and the Catch shows the message.
                productnameentry.txtserialno.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(0))
                productnameentry.cmbgroup.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(1))
                productnameentry.cmbproductname.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(2))
                productnameentry.txtproductnamedit.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(2))
                productnameentry.txtcompanyname.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(3))
                productnameentry.txtmfg.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(4))
                productnameentry.cmbunit.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(5))
                productnameentry.txtpack1.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(6))
                productnameentry.txtpack2loose.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(7))
                productnameentry.txthsncode.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(8))
                productnameentry.cmbpurtax.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(9))
                productnameentry.cmbsaletax.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(10))
                productnameentry.cmbmedicine.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(11))
                productnameentry.cmbdays.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(12))
                productnameentry.cmbtime.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(13))
                productnameentry.cnbdose.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(14))
                productnameentry.txtbarcodeno.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(15))
                productnameentry.txtboxqty.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(16))
                productnameentry.txtcomposition.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(17))
                productnameentry.txtminqty.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(18))
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
            Try
                ' Stock rows are matched on the serial number just written to txtserialno. When
                ' several batches match, each read overwrites the boxes, so the last row read
                ' wins.
                cmd = New OleDbCommand("select batchno,oppqty,mrprate,salerate,traderate,purrate from stockentry where serialno=?", cnt)
                cmd.Parameters.AddWithValue("@serialno", productnameentry.txtserialno.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    productnameentry.txtbatch.Text = reader(0)
                    productnameentry.txtbatchnoedit.Text = reader(0)
                    productnameentry.txtoppqty.Text = reader(1)
                    productnameentry.txtmrp.Text = reader(2)
                    productnameentry.txtsale.Text = reader(3)
                    productnameentry.txttrade.Text = reader(4)
                    productnameentry.txtpur.Text = reader(5)
                Loop
            Catch ex As Exception
                MsgBox(ex.Message)

            Finally
                ' Finally closes the reader even after a failed read, so later queries start with
                ' no reader left open.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try
            ' Any stockentry row with this product name disables txtboxqty; finding none leaves it
            ' as it was.
            If DataGridView1.CurrentRow IsNot Nothing Then
                cmd = New OleDbCommand("select productname from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    productnameentry.txtboxqty.Enabled = False

                Loop
                reader.Close()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Acts only when lblqtydata is not "0". With FIFO batch sale on, it counts the product's
    ''' batches into batchcount; a single batch goes to fifobatchnoshow and any other count to
    ''' batchnogeneralshow. With FIFO off, batchcount keeps whatever value it last held.
    ''' </summary>
    Sub productbatchdetailswho()
        If lblqtydata.Text <> "0" Then
            If fifobatchsale = 1 Then
                Try
                    cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        ' count returns one row, so this loop assigns once.
                        Me.batchcount = reader(0)

                    Loop
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                If Me.batchcount = 1 Then
                    Call fifobatchnoshow()
                Else
                    Call batchnogeneralshow()
                End If

            Else
                If Me.batchcount = 1 Then
                    Call fifobatchnoshow()
                Else
                    Call batchnogeneralshow()
                End If

            End If

        End If
    End Sub
    ''' <summary>
    ''' Rebuilds DataGridView1ALLNOBATCH on saleentrywho with each batch of its current product that
    ''' has nonzero totalstock. The batch rows are joined to productname to pick up the sale tax.
    ''' </summary>
    Sub batchnogeneralshow()
        saleentrywho.DataGridView1ALLNOBATCH.Rows.Clear()
        cmd = New OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,st.purrate,st.scheme,st.disper,st.expirydate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock<>0", cnt)
        cmd.Parameters.AddWithValue("@productname", saleentrywho.txtproductname.Text)
        reader = cmd.ExecuteReader
        Dim i As Integer = 0
        Dim b As Decimal
        Dim j As Integer = 0

        ' For each batch, b starts at totalstock and is reduced by cells 4 and 5 of every
        ' saleentrywho grid row with the same batch and product. For example, stock 50 with rows
        ' (10, 2) and (5, 0) gives b = 33.
        Do While reader.Read
            i = 1
            Dim kz As Integer = 0
            b = reader(0)

            For j = 0 To saleentrywho.DataGridView1.Rows.Count - 1

                If saleentrywho.DataGridView1.Rows(j).Cells(1).Value = reader(1) And saleentrywho.DataGridView1.Rows(j).Cells(0).Value = saleentrywho.txtproductname.Text Then
                    b = b - Val(Val(saleentrywho.DataGridView1.Rows(j).Cells(4).Value) + Val(saleentrywho.DataGridView1.Rows(j).Cells(5).Value))
                    kz = 1
                End If
            Next j



            ' kz shows whether any grid row matched. If none matched, the raw totalstock goes in
            ' the last column; otherwise the reduced b does.
            If kz = 0 Then
                ' Column 0 starts at 0, followed by batch, MRP, sale rate, purchase rate, scheme,
                ' discount, expiry, sale tax and stock. Column 11 is filled below.
                saleentrywho.DataGridView1ALLNOBATCH.Rows.Add(0, reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(0))
            Else
                saleentrywho.DataGridView1ALLNOBATCH.Rows.Add(0, reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), b)

            End If

        Loop
        reader.Close()
        If saleentrywho.DataGridView1ALLNOBATCH.Rows.Count > 0 Then

            ' For each listed batch, column 11 is set to "O" when purchaseentrydetail has that
            ' product and batch. It is then overwritten by batchsymbol when purchaseentrydetailest
            ' also has one, so the second lookup takes precedence.
            For i = 0 To saleentrywho.DataGridView1ALLNOBATCH.Rows.Count - 1

                cmd = New OleDbCommand("select * from purchaseentrydetail where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("@productname", saleentrywho.txtproductname.Text)
                cmd.Parameters.AddWithValue("@batchno", Convert.ToString(saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read

                    saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(11).Value = "O"
                Loop
                reader.Close()


                cmd = New OleDbCommand("select batchsymbol from purchaseentrydetailest where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("@productname", saleentrywho.txtproductname.Text)
                cmd.Parameters.AddWithValue("@batchno", Convert.ToString(saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(11).Value = reader(0)
                Loop
                reader.Close()
            Next i
            ' If batches were found, the grid is shown and focused and casesprintbatchwho runs. If
            ' none were, saleentrywho falls back to typing the batch into txtbatchno.
            saleentrywho.DataGridView1ALLNOBATCH.Show()
            saleentrywho.DataGridView1ALLNOBATCH.Select()
            Call casesprintbatchwho()
        Else
            saleentrywho.txtbatchno.Enabled = True
            saleentrywho.Enabled = True
            saleentrywho.DataGridView1ALLNOBATCH.Hide()
            saleentrywho.txtbatchno.Select()

        End If
    End Sub
    ''' <summary>
    ''' The settings are read first because the real-time stock refresh at the end tests the label
    ''' they set.
    ''' </summary>
    Private Sub inventoryproductlist_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        GroupBox4.Hide()
        GroupBox1.Hide()
        DataGridView1.Select()
        Try
            ' Each salessetup row read overwrites these settings, so with several rows the last
            ' one read decides.
            cmd = New OleDbCommand("select showstocktype,fifobatchsale,realtimestock from salessetup", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                Me.showstocktype = reader(0)
                Me.fifobatchsale = reader(1)
                ' The real-time flag is kept as text in lblrealtimestock, and the refresh below
                ' tests that label.
                If reader(2) = 1 Then
                    lblrealtimestock.Text = 1
                Else
                    lblrealtimestock.Text = 0
                End If
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        DataGridView3composition.Hide()
        DataGridView2.Hide()
        Button1.Hide()
        Try

            ' Closes any reader the settings block may have left open after an exception, before
            ' the next ExecuteReader.
            reader.Close()
            ' max(serialno)+1 gives the next serial, and an empty table yields DBNull, so
            ' everything starts at 1. Barcodes repeat the serial around "000", so serial 42 gives
            ' "42000" & "42", that is "4200042".
            cmd = New OleDbCommand("select max(serialno)+1 from productname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) Then
                    txtserialno.Text = 1
                    txtbarcodeno.Text = 1
                    txtbatchbarcode.Text = 1
                Else
                    txtserialno.Text = reader(0)
                    txtbarcodeno.Text = reader(0) & "000" & reader(0)
                    txtbatchbarcode.Text = reader(0) & "000" & reader(0)

                End If

            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try

            cmd = New OleDbCommand("select * from productgroup", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Column 1 of each productgroup row supplies the group names.
                cmbgroup.Items.Add(reader(1))

            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try

            cmd = New OleDbCommand("select showsaletype,batchname from salessetup", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' showsaletype "W" or "O" uses the single txtpackqty field and hides GroupBox2.
                ' Any other value uses txtpack2 and Label8 instead.
                If reader(0) = "W" Or reader(0) = "O" Then
                    txtpack2.Hide()
                    txtpack2.Enabled = False
                    txtpackqty.Show()
                    txtpackqty.Enabled = True
                    Label8.Hide()
                    Label40.Show()
                    GroupBox2.Hide()
                Else
                    txtpack2.Show()
                    txtpack2.Enabled = True
                    txtpackqty.Hide()
                    txtpackqty.Enabled = False
                    Label8.Show()
                    Label40.Hide()
                    GroupBox2.Show()

                End If

            Loop
            reader.Close()
            ' For each listed product, column 1 gets the summed totalstock ("0" when it is null).
            ' Column 2 gets the salerate, and when several stockentry rows exist, the last one
            ' read wins.
            If lblrealtimestock.Text = 1 Then
                If DataGridView1.Rows.Count > 0 Then
                    Dim i As Integer = 0

                    For i = 0 To DataGridView1.Rows.Count - 1

                        cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", cnt)
                        cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1.Rows(i).Cells(0).Value))
                        reader = cmd.ExecuteReader
                        Do While reader.Read
                            If IsDBNull(reader(0)) Then
                                DataGridView1.Rows(i).Cells(1).Value = "0"
                            Else
                                DataGridView1.Rows(i).Cells(1).Value = reader(0)
                            End If

                        Loop
                        reader.Close()
                        cmd = New OleDbCommand("select salerate from stockentry where productname=?", cnt)
                        cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1.Rows(i).Cells(0).Value))
                        reader = cmd.ExecuteReader
                        Do While reader.Read
                            If IsDBNull(reader(0)) Then
                                DataGridView1.Rows(i).Cells(2).Value = "0"
                            Else
                                DataGridView1.Rows(i).Cells(2).Value = reader(0)
                            End If

                        Loop
                        reader.Close()

                    Next i


                End If

            End If
            ' GroupBox2 ends hidden whenever this block finishes without an exception.
            GroupBox2.Hide()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.AddOwnedForm(purchaseentry)
        purchaseentry.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.AddOwnedForm(saleorderquick)
        saleorderquick.Show()
    End Sub

    ''' <summary>
    ''' Repaints every row. A row with any of its first six cells selected turns gray on white,
    ''' others turn white on black. The item info is then refreshed for the new position.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).Selected Or DataGridView1.Rows(i).Cells(1).Selected Or DataGridView1.Rows(i).Cells(2).Selected Or DataGridView1.Rows(i).Cells(3).Selected Or DataGridView1.Rows(i).Cells(4).Selected Or DataGridView1.Rows(i).Cells(5).Selected Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        iteminfodetals()
    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.Rows.Count > 0 Then
            ' A DBNull name is replaced by 0 so the text conversion and comparisons elsewhere do
            ' not meet DBNull.
            If IsDBNull(DataGridView1.CurrentRow.Cells(0).Value) Then
                DataGridView1.CurrentRow.Cells(0).Value = 0
            End If
        End If
        If DataGridView1.Rows.Count > 0 Then
            ' Sums totalstock over all batches of the product, so batches 12 and 8 give lblqtydata
            ' "20" and column 1 "20". With no rows the sum is null, the label shows 0 and column 1
            ' is left untouched.
            cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader.Item(0)) Then
                    lblqtydata.Text = 0
                Else
                    lblqtydata.Text = Val(reader.Item(0))
                    DataGridView1.CurrentRow.Cells(1).Value = lblqtydata.Text
                End If
            Loop
            reader.Close()
        End If
    End Sub

    ''' <summary>
    ''' Starts the Enter chain of the new-product panel. Throughout this chain, the finished field
    ''' turns AliceBlue and the next one LightGray before focus moves. An empty group defaults to
    ''' GENERAL.
    ''' </summary>
    Private Sub cmbgroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgroup.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbgroup.BackColor = Color.AliceBlue
            cmbproductname.BackColor = Color.LightGray
            If cmbgroup.Text = "" Then
                cmbgroup.Text = "GENERAL"
            End If
            cmbproductname.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        ElseIf (e.KeyCode = Keys.F3) Then
            ' F3 opens productgroup as an owned form so a new group can be added.
            Me.AddOwnedForm(productgroup)
            productgroup.Show()
        End If
    End Sub

    Private Sub cmbproductname_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbproductname.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cmbproductname.Text = "" Then
                MsgBox("<-- Please Enter Product Name -->")
                cmbproductname.Select()
            Else
                cmbproductname.BackColor = Color.AliceBlue
                txtcompanyname.BackColor = Color.LightGray
                txtcompanyname.Select()
            End If
        ElseIf e.KeyCode = Keys.Escape Then
            cmbproductname.Select()
        End If
    End Sub

    ''' <summary>
    ''' When CheckBox1 is checked, each text change re-queries productname with a LIKE %text% match.
    ''' It refills the grid with the name and the serial number, and the serial lands in column 1.
    ''' </summary>
    Private Sub cmbproductname_TextChanged(sender As Object, e As EventArgs) Handles cmbproductname.TextChanged
        If CheckBox1.Checked = True Then
            Try
                DataGridView1.Rows.Clear()
                cmd = New OleDbCommand("select productname,serialno from productname where productname like ?", cnt)
                cmd.Parameters.AddWithValue("?", "%" & cmbproductname.Text & "%")
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    DataGridView1.Rows.Add(reader.Item(0), reader.Item(1))
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub cmbpurtax_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpurtax.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cmbpurtax.Text = "" Or cmbpurtax.Text = " " Then
                MsgBox("<-- Please Select Purchase Tax -->")
                cmbpurtax.Select()
            Else
                cmbpurtax.BackColor = Color.AliceBlue
                cmbsaletax.BackColor = Color.LightGray
                ' SendKeys moves focus by the form's tab order instead of naming the next control,
                ' so the chain depends on the TabIndex values.
                SendKeys.Send("{tab}")
            End If
        End If
    End Sub

    Private Sub cmbsaletax_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbsaletax.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cmbsaletax.Text = "" Or cmbsaletax.Text = " " Then
                MsgBox("<-- Please Select Purchase Tax -->")
                cmbsaletax.Select()
            Else
                cmbsaletax.BackColor = Color.AliceBlue
                txtbarcodeno.BackColor = Color.LightGray
                txtbarcodeno.Select()
            End If
        End If
    End Sub

    ''' <summary>
    ''' When CheckBox3 is checked, only the colour changes and focus stays in place; otherwise focus
    ''' moves to Button2.
    ''' </summary>
    Private Sub txtbarcodeno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbarcodeno.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtbarcodeno.Text = "" Or txtbarcodeno.Text = " " Then
                MsgBox("<-- Please Enter Barcode No -->")
                txtbarcodeno.Select()
            Else
                If CheckBox3.Checked = True Then
                    txtbarcodeno.BackColor = Color.AliceBlue
                Else
                    Button2.Select()
                End If
            End If
        End If
    End Sub

    Private Sub txthsncode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txthsncode.KeyDown
        If e.KeyCode = Keys.Enter Then
            txthsncode.BackColor = Color.AliceBlue
            cmbpurtax.BackColor = Color.LightGray
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtminqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtminqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            txthsncode.Select()
        End If
    End Sub

    Private Sub txtpack2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpack2.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' An empty or "0" pack size becomes 1. Any other text passes through unchanged.
            If txtpack2.Text = "0" Or txtpack2.Text = "" Then
                txtpack2.Text = 1
            End If
            txtpack2.BackColor = Color.AliceBlue
            txtminqty.BackColor = Color.LightGray
            txtminqty.Select()
        End If
    End Sub

    Private Sub txtpackqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpackqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The single-pack path skips txtminqty and goes straight to the HSN code, whereas
            ' txtpack2 goes through min quantity first.
            If txtpackqty.Text = "0" Or txtpackqty.Text = "" Then
                txtpackqty.Text = 1
            End If
            txtpackqty.BackColor = Color.AliceBlue
            txthsncode.BackColor = Color.LightGray
            txthsncode.Select()
        End If
    End Sub

End Class
