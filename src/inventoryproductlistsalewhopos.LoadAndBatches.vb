' Product lookup list for the sale entry form saleentrywhopos. The load handler reads flags from
' salessetup into shared fields, which decide which controls are visible and whether stock and
' rates in the grid are refreshed. Key presses on the grid send the chosen product back to the
' sale form, or open product history or product editing. On Enter, productbatchdetailswho chooses
' between fifobatchnoshow and batchnogeneralshow, which fill the sale form's batch grid. Every
' query runs on the shared cnt connection, and apart from the F4 adapter they reuse the cmd and
' reader fields, so each reader is closed before the next ExecuteReader.
Imports System.Data
Imports System.Data.OleDb
Imports System

Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.IO.Ports
Imports System.Net.Mail

Imports System.Drawing
Imports System.Drawing.Printing

Partial Public Class inventoryproductlistsalewhopos
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each key is checked in its own If, so one press runs only its own block: Shift, Escape, F2,
    ''' Enter, F3 or F4.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        ' Shift relabels the total and shows GroupBox4 before iteminfodetals runs, so that box is
        ' visible even when the load handler hid it.
        If (e.KeyCode = Keys.ShiftKey) Then
            Label2.Text = "Total Qty:."
            GroupBox4.Show()
            iteminfodetals()
        End If

        ' Escape re-enables the sale form and puts focus back in its product name box before this
        ' list closes, so typing resumes there.
        If e.KeyCode = Keys.Escape Then
            saleentrywhopos.Enabled = True
            saleentrywhopos.txtproductname.Select()
            Me.Close()
        End If

        ' F2 needs a current row; the history form opens owned by this one, with the first grid
        ' column as the name and the start date taken from accountwork.
        If e.KeyCode = Keys.F2 AndAlso DataGridView1.CurrentRow IsNot Nothing Then
            Dim ds As DataSet
            Dim cmdstring As String
            Dim da As OleDbDataAdapter
            Dim cb As OleDbCommandBuilder

            Me.AddOwnedForm(producthistory)
            producthistory.Show()
            producthistory.txtname.Text = DataGridView1.CurrentRow.Cells(0).Value
            producthistory.DATETIMEPIKERreg.Text = accountwork.DateTimePicker1start.Text
        End If

        If e.KeyCode = Keys.Enter Then

            ' With an empty grid only a message is shown and the form stays open.
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("< --- Please Add Product Name --->")
            Else

                ' Minimum-stock warning: for example a minimum of 10 and a shown quantity of 4
                ' reveals Label67 on the sale form; a minimum of 0 skips the check.
                If lblminqty.Text > 0 Then
                    If Val(lblminqty.Text) > Val(lblqtydata.Text) Then
                        saleentrywhopos.Label67.Show()
                    End If
                End If

                ' The name must reach the sale form first, because batchnogeneralshow queries
                ' stock using saleentrywhopos.txtproductname.Text.
                saleentrywhopos.txtproductname.Text = DataGridView1.CurrentRow.Cells(0).Value

                If DataGridView1.Rows.Count > 0 Then
                    ' SELF_PRODUCT has no batches, so it returns straight to the product name box
                    ' and exits before the focus logic below.
                    If DataGridView1.CurrentRow.Cells(0).Value <> "SELF_PRODUCT" Then
                        productbatchdetailswho()
                    Else
                        saleentrywhopos.Enabled = True
                        saleentrywhopos.txtproductname.Select()
                        Me.Close()
                        Exit Sub
                    End If
                End If
                saleentrywhopos.txtproductname.BackColor = Color.White

                saleentrywhopos.Enabled = True
                ' Where focus lands depends on stock: with stock and exactly one batch it goes to
                ' the sale rate, with stock and several batches to the batch grid, and with a
                ' quantity of "0" to a highlighted batch number box for manual entry. batchcount
                ' is refreshed only when fifobatchsale is 1; otherwise it is used as it stands.
                If lblqtydata.Text <> "0" Then
                    If batchcount = 1 Then
                        saleentrywhopos.txtsalerate.Select()
                        Me.Close()
                    Else
                        saleentrywhopos.DataGridView1ALLNOBATCH.Select()
                        Me.Close()
                    End If
                Else
                    Me.Close()
                    saleentrywhopos.txtbatchno.Select()
                    saleentrywhopos.txtbatchno.BackColor = Color.GreenYellow
                End If

            End If
        End If

        ' F3 opens the group filter box and moves focus to its combo.
        If e.KeyCode = Keys.F3 Then
            GroupBox1.Show()
            cmbgroup.Select()
        End If

        ' F4 opens productnameentry in edit mode and fills its fields from this product's rows in
        ' productname and stockentry.
        If e.KeyCode = Keys.F4 Then
            Dim tmpserialno As Integer

            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()

            Try
                productnameentry.Button1.Show()
                productnameentry.Button3.Show()
                productnameentry.Button7.Hide()
                Dim ds As DataSet
                Dim cmdstring As String
                Dim da As OleDbDataAdapter
                Dim cb As OleDbCommandBuilder
                ds = New DataSet
                ' OleDb binds "?" placeholders by position, so parameters must be added in the
                ' same order as the placeholders.
                cmdstring = "select * from productname where productname=?"
                da = New OleDbDataAdapter(cmdstring, cnt)
                da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                cb = New OleDbCommandBuilder(da)
                da.Fill(ds, "productname")

                ' Columns are copied by ordinal, so the mapping depends on the column order of
                ' productname. If no row matches, Rows(0) throws before any field is set, and the
                ' Catch shows the message.
                productnameentry.txtserialno.Text = ds.Tables(0).Rows(0).Item(0)
                productnameentry.cmbgroup.Text = ds.Tables(0).Rows(0).Item(1)
                productnameentry.cmbproductname.Text = ds.Tables(0).Rows(0).Item(2)
                productnameentry.txtproductnamedit.Text = ds.Tables(0).Rows(0).Item(2)
                productnameentry.txtcompanyname.Text = ds.Tables(0).Rows(0).Item(3)
                productnameentry.txtmfg.Text = ds.Tables(0).Rows(0).Item(4)
                productnameentry.cmbunit.Text = ds.Tables(0).Rows(0).Item(5)
                productnameentry.txtpack1.Text = ds.Tables(0).Rows(0).Item(6)
                productnameentry.txtpack2loose.Text = ds.Tables(0).Rows(0).Item(7)
                productnameentry.txthsncode.Text = ds.Tables(0).Rows(0).Item(8)
                productnameentry.cmbpurtax.Text = ds.Tables(0).Rows(0).Item(9)
                productnameentry.cmbsaletax.Text = ds.Tables(0).Rows(0).Item(10)
                productnameentry.cmbmedicine.Text = ds.Tables(0).Rows(0).Item(11)
                productnameentry.cmbdays.Text = ds.Tables(0).Rows(0).Item(12)
                productnameentry.cmbtime.Text = ds.Tables(0).Rows(0).Item(13)
                productnameentry.cnbdose.Text = ds.Tables(0).Rows(0).Item(14)
                productnameentry.txtbarcodeno.Text = ds.Tables(0).Rows(0).Item(15)
                productnameentry.txtboxqty.Text = ds.Tables(0).Rows(0).Item(16)
                productnameentry.txtcomposition.Text = ds.Tables(0).Rows(0).Item(17)
                productnameentry.txtminqty.Text = ds.Tables(0).Rows(0).Item(18)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try

                cmd = New OleDbCommand("select batchno,oppqty,mrprate,salerate,traderate,purrate from stockentry" & " where serialno=?", cnt)
                ' The serial number is read back from the text box filled just above; if that box
                ' is empty, CDbl throws and this block only shows a message.
                cmd.Parameters.AddWithValue("?", CDbl(productnameentry.txtserialno.Text))
                reader = cmd.ExecuteReader
                ' When the product has several batches, each row overwrites the fields, so the
                ' last row read is the one shown.
                While reader.Read
                    productnameentry.txtbatch.Text = reader(0)
                    productnameentry.txtbatchnoedit.Text = reader(0)
                    productnameentry.txtoppqty.Text = reader(1)
                    productnameentry.txtmrp.Text = reader(2)
                    productnameentry.txtsale.Text = reader(3)
                    productnameentry.txttrade.Text = reader(4)
                    productnameentry.txtpur.Text = reader(5)
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                ' Any stockentry row for this product disables editing of the box quantity.
                cmd = New OleDbCommand("select productname from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    productnameentry.txtboxqty.Enabled = False
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

    End Sub
    ''' <summary>
    ''' Runs only when the shown quantity is not "0". With fifobatchsale set to 1, the batch count
    ''' is read fresh from stockentry; otherwise the existing batchcount decides. In both cases a
    ''' count of 1 goes to fifobatchnoshow and any other count to batchnogeneralshow.
    ''' </summary>
    Public Sub productbatchdetailswho()
        If lblqtydata.Text <> "0" Then
            If fifobatchsale = 1 Then
                Try
                    ' count(batchno) returns one row and ignores null batch numbers, but it still
                    ' counts batches whose stock is zero.
                    cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read

                        batchcount = reader(0)


                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                If batchcount = 1 Then
                    fifobatchnoshow()
                Else
                    batchnogeneralshow()
                End If
            Else
                If batchcount = 1 Then
                    fifobatchnoshow()
                Else
                    batchnogeneralshow()
                End If

            End If
        End If

    End Sub
    ''' <summary>
    ''' Rebuilds the sale form's batch grid from the product's stock batches. Each batch shows its
    ''' remaining stock after subtracting what is already entered for it in the sale item grid.
    ''' Purchase markers are then added in column 11. Column 0 starts at 0 and column 9 holds the
    ''' available quantity.
    ''' </summary>
    Sub batchnogeneralshow()
        Dim tmpbatchno As String
        Dim tmpsalechk As Integer
        Dim tmptotalstock As Decimal
        saleentrywhopos.DataGridView1ALLNOBATCH.Rows.Clear()
        ' totalstock<>0 drops empty batches but keeps negative stock. The join with productname
        ' supplies the sale tax in the last column.
        cmd = New OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,st.purrate,st.scheme,st.disper,st.expirydate,p.saletax" & " from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock<>0", cnt)
        cmd.Parameters.AddWithValue("?", saleentrywhopos.txtproductname.Text)
        reader = cmd.ExecuteReader
        Dim batesh As Integer = 0
        While reader.Read
            batesh = 1
            tmpsalechk = 0
            tmptotalstock = reader(0)
            ' Example: a batch with totalstock 50, where one sale row of this product and batch
            ' has 10 in cell 4 and 2 in cell 5, is listed with 38. Several matching rows are all
            ' subtracted.
            For batchadd As Integer = 0 To saleentrywhopos.DataGridView1itemsale.Rows.Count - 1
                ' And evaluates both comparisons. A row counts only when both the batch number and
                ' the product name match.
                If saleentrywhopos.DataGridView1itemsale.Rows(batchadd).Cells(1).Value = reader(1) And saleentrywhopos.DataGridView1itemsale.Rows(batchadd).Cells(0).Value = saleentrywhopos.txtproductname.Text Then
                    tmptotalstock = tmptotalstock - Val(Val(saleentrywhopos.DataGridView1itemsale.Rows(batchadd).Cells(4).Value) + Val(saleentrywhopos.DataGridView1itemsale.Rows(batchadd).Cells(5).Value))
                    tmpsalechk = 1
                End If
            Next batchadd
            ' With no matching sale row, the stock is taken from the query unchanged.
            If tmpsalechk = 0 Then
                saleentrywhopos.DataGridView1ALLNOBATCH.Rows.Add(0, reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(0))
            Else
                saleentrywhopos.DataGridView1ALLNOBATCH.Rows.Add(0, reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), tmptotalstock)
            End If
            tmpsalechk = 0
        End While
        reader.Close()
        ' Second pass per batch: "O" is written if a purchaseentrydetail row exists. A batchsymbol
        ' from purchaseentrydetailest then overwrites it, so the estimate symbol wins when both
        ' exist.
        If saleentrywhopos.DataGridView1ALLNOBATCH.Rows.Count > 0 Then
            Dim batsaledetail As Integer = 0
            For btsaledetail As Integer = 0 To saleentrywhopos.DataGridView1ALLNOBATCH.Rows.Count - 1
                cmd = New OleDbCommand("select * from purchaseentrydetail where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("?", saleentrywhopos.txtproductname.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(saleentrywhopos.DataGridView1ALLNOBATCH.Rows(btsaledetail).Cells(1).Value))
                reader = cmd.ExecuteReader
                While reader.Read()
                    saleentrywhopos.DataGridView1ALLNOBATCH.Rows(btsaledetail).Cells(11).Value = "O"
                End While
                reader.Close()
                cmd = New OleDbCommand("select batchsymbol from purchaseentrydetailest where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("?", saleentrywhopos.txtproductname.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(saleentrywhopos.DataGridView1ALLNOBATCH.Rows(btsaledetail).Cells(1).Value))
                reader = cmd.ExecuteReader
                While reader.Read()
                    saleentrywhopos.DataGridView1ALLNOBATCH.Rows(btsaledetail).Cells(11).Value = reader(0)
                End While
                reader.Close()

            Next btsaledetail
            ' With batches found, the grid is shown and focused before casesprintbatchwho runs.
            ' With none, the batch number box is enabled for manual entry and the grid is hidden.
            saleentrywhopos.DataGridView1ALLNOBATCH.Show()
            saleentrywhopos.DataGridView1ALLNOBATCH.Select()
            casesprintbatchwho()
        Else
            saleentrywhopos.txtbatchno.Enabled = True
            saleentrywhopos.Enabled = True
            saleentrywhopos.DataGridView1ALLNOBATCH.Hide()
            saleentrywhopos.txtbatchno.Select()
        End If
    End Sub

    ''' <summary>
    ''' Hides the optional boxes, loads the setup flags, proposes the next serial and barcode, fills
    ''' the group list, and sets the pack controls for the sale type. When real-time stock is on, it
    ''' also refreshes the stock and rate of each grid row.
    ''' </summary>
    Private Sub inventoryproductlist_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        GroupBox4.Hide()

        GroupBox1.Hide()

        DataGridView1.Select()

        Try
            cmd = New OleDbCommand("select showstocktype,fifobatchsale,realtimestock,productandaccountdetails from salessetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read

                ' showstocktype and fifobatchsale are shared fields read later; fifobatchsale
                ' decides whether productbatchdetailswho recounts batches.
                showstocktype = reader(0)
                fifobatchsale = reader(1)
                ' The real-time flag is kept as label text "1" or "0" and compared again after the
                ' sale type is read.
                If reader(2) = 1 Then
                    lblrealtimestock.Text = 1
                Else
                    lblrealtimestock.Text = 0
                End If
                ' productandaccountdetails decides whether GroupBox4 is visible on open.
                If reader(3) = 1 Then
                    GroupBox4.Show()
                Else
                    GroupBox4.Hide()
                End If
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        DataGridView3composition.Hide()
        DataGridView2.Hide()
        Button1.Hide()
        Try
            ' Closing again first means that a reader left open by a failure in the block above
            ' does not block the next command.
            reader.Close()
            ' The next serial is max+1, or 1 for an empty table. Both barcodes join the serial,
            ' "000" and the serial again, for example 25 gives "2500025".
            cmd = New OleDbCommand("select max(serialno)+1 from productname", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                If IsDBNull(reader(0)) Then
                    txtserialno.Text = 1
                    txtbarcodeno.Text = 1
                    txtbatchbarcode.Text = 1
                Else
                    txtserialno.Text = reader(0)
                    txtbarcodeno.Text = reader(0) & "000" & reader(0)
                    txtbatchbarcode.Text = reader(0) & "000" & reader(0)
                End If

            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            cmd = New OleDbCommand("select * from productgroup", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                ' Only the second column of each productgroup row goes into the combo.
                cmbgroup.Items.Add(reader(1))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        Try
            cmd = New OleDbCommand("select showsaletype,batchname from salessetup", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''Brand Wise And Batach deatials dosnot show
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
            End While
            reader.Close()
            ' Real-time mode recomputes each listed product's stock as the sum of its batches. A
            ' product without stockentry rows gets "0", because the sum is null.
            If lblrealtimestock.Text = 1 Then
                If DataGridView1.Rows.Count > 0 Then

                    For itemshow As Integer = 0 To DataGridView1.Rows.Count - 1

                        cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(itemshow).Cells(0).Value))
                        reader = cmd.ExecuteReader
                        While reader.Read()
                            If IsDBNull(reader(0)) Then
                                DataGridView1.Rows(itemshow).Cells(1).Value = "0"
                            Else
                                DataGridView1.Rows(itemshow).Cells(1).Value = reader(0)
                            End If
                        End While

                        reader.Close()

                        ' With several batches, each row overwrites column 2, so the last sale
                        ' rate read stays. With no rows the loop does not run and column 2 keeps
                        ' its earlier value.
                        cmd = New OleDbCommand("select salerate from stockentry where productname=?", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(itemshow).Cells(0).Value))
                        reader = cmd.ExecuteReader
                        While reader.Read()
                            If IsDBNull(reader(0)) Then
                                DataGridView1.Rows(itemshow).Cells(2).Value = "0"
                            Else
                                DataGridView1.Rows(itemshow).Cells(2).Value = reader(0)
                            End If
                        End While

                        reader.Close()

                    Next itemshow
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
