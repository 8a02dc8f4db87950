' Shows product and stock details for the item selected in a product-list grid, and fills the
' batch fields on the saleentrywho form from the stockentry table. It also opens the purchaseentry
' and saleorderquick forms and restricts several text boxes to numeric entry. Both data methods
' use the shared connection cnt, and the shared cmd and reader fields. The reader must be closed
' before either command is reused. iteminfodetals resets its labels first, so a failed lookup
' leaves placeholders rather than the previous item's values.
Imports System.Data.OleDb
Partial Public Class inventoryproductlistsalewho
    Inherits System.Windows.Forms.Form

    Private groupname As String
    Friend WithEvents txthsncode As System.Windows.Forms.TextBox
    Friend WithEvents txtsalerate As System.Windows.Forms.TextBox
    Friend WithEvents lblpurcostrate As System.Windows.Forms.Label
    Friend WithEvents lblnetpurrate As System.Windows.Forms.Label

    ''' <summary>
    ''' Looks up every batch of the product named in saleentrywho.txtproductname that has nonzero
    ''' totalstock, joined to productname for its tax. Each row read overwrites the same sale-form
    ''' fields, so the last row returned is the one left showing.
    ''' </summary>
    Sub fifobatchnoshow()
        cmd = New OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,p.saletax,st.costrate from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock<>0", cnt)
        cmd.Parameters.AddWithValue("?", saleentrywho.txtproductname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            saleentrywho.txtbatchstock.Text = reader.Item(0)
            saleentrywho.txtbatchno.Text = reader.Item(1)
            saleentrywho.txtmrp.Text = reader.Item(2)
            saleentrywho.txtsalerate.Text = reader.Item(3)
            saleentrywho.txttax.Text = reader.Item(4)
            ' costrate is rounded to two places before display, e.g. 12.3456 becomes 12.35.
            saleentrywho.txtpurrateiteminfo.Text = Math.Round(reader.Item(5), 2)

        End While
        reader.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Making purchaseentry an owned form keeps it above this form and minimizes it along with
        ' this form.
        Me.AddOwnedForm(purchaseentry)
        purchaseentry.Show()
    End Sub

    ''' <summary>
    ''' Shows details of the grid's current row in two independent Try blocks, then colours the
    ''' stock column. Nothing happens except refocusing the grid when the grid has no rows.
    ''' </summary>
    Sub iteminfodetals()
        If DataGridView1itemlist.Rows.Count > 0 Then
            'grid listitem info general
            Try
                ' Placeholders set before the query stay visible if it throws. A missing product
                ' makes Rows(0) fail, and a null column fails its String conversion. Labels filled
                ' before the failing line keep their new values.
                lblhsncode.Text = "-"
                lblgstper.Text = "0"
                lblsalt.Text = "-"
                lblbarcode.Text = "-"
                lblperbox.Text = "0"
                lblconvpack.Text = "0"
                lblrackno.Text = "0"
                lblminqty.Text = "0"
                lblgroupname.Text = "-"
                lblmrp.Text = "-"
                lblsalerate.Text = "-"


                Dim proname As String
                Dim ds As New DataSet()
                proname = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2,minqty,rackno,groupname,SaleRate from productname where productname=?"
                Dim adpemp As New OleDbDataAdapter(proname, cnt)
                ' Appending "" turns a Nothing cell value into an empty string, so the parameter
                ' is never null.
                adpemp.SelectCommand.Parameters.AddWithValue("?", DataGridView1itemlist.CurrentRow.Cells.Item(0).Value & "")
                Dim builder2 As New OleDbCommandBuilder(adpemp)
                adpemp.Fill(ds, "productname")
                lblhsncode.Text = ds.Tables(0).Rows(0)(0)
                lblgstper.Text = ds.Tables(0).Rows(0)(1)

                lblsalt.Text = ds.Tables(0).Rows(0)(2)
                lblbarcode.Text = ds.Tables(0).Rows(0)(3)

                lblperbox.Text = ds.Tables(0).Rows(0)(4)
                lblconvpack.Text = ds.Tables(0).Rows(0)(5)

                lblminqty.Text = ds.Tables(0).Rows(0)(6)
                lblrackno.Text = ds.Tables(0).Rows(0)(7)
                lblgroupname.Text = ds.Tables(0).Rows(0)(8)
                lblsalerate.Text = ds.Tables(0).Rows(0)(9)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                lblpurrate.Text = "-"
                lblpurcostrate.Text = "-"
                lblscheme.Text = "-"
                lblprofitper.Text = "-"
                lblpurcostrate.Text = "-"
                lblnetpurrate.Text = "-"
                ' Counts the stock batches first, so products with no stock entries keep the "-"
                ' placeholders.
                cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1itemlist.CurrentRow.Cells.Item(0).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read
                    If reader.Item(0) > 0 Then
                        Dim ds1 As New DataSet()
                        Dim proname As String
                        Dim adpcus As OleDbDataAdapter
                        Dim builder1 As OleDbCommandBuilder

                        ' There is no ORDER BY, so Rows(0) is whichever matching batch the
                        ' provider returns first.
                        proname = "select purrate,salerate,scheme,disper,mrprate,costrate,netpurrate from stockentry where productname=?"
                        adpcus = New OleDbDataAdapter(proname, cnt)
                        adpcus.SelectCommand.Parameters.AddWithValue("?", DataGridView1itemlist.CurrentRow.Cells.Item(0).Value & "")
                        builder1 = New OleDbCommandBuilder(adpcus)
                        adpcus.Fill(ds1, "stockentry")

                        lblpurrate.Text = ds1.Tables(0).Rows(0)(0)
                        ' This replaces the productname sale rate shown by the first block with
                        ' the batch's sale rate.
                        lblsalerate.Text = ds1.Tables(0).Rows(0)(1)
                        lblpurcostrate.Text = ds1.Tables(0).Rows(0)(5) '5 cost rate
                        lblnetpurrate.Text = ds1.Tables(0).Rows(0)(6)
                        lblmrp.Text = ds1.Tables(0).Rows(0)(4)

                        ' Computes (purrate - salerate) * 100 / purrate rounded to two places,
                        ' followed by the raw difference. For example, purrate 80 and salerate 100
                        ' give "-25 (Profit Amt:.-20)".
                        lblprofitper.Text = Math.Round(((Val(Val(lblpurrate.Text) - Val(lblsalerate.Text)) * 100) / Val(lblpurrate.Text)), 2) & " (Profit Amt:." & (Val(lblpurrate.Text) - Val(lblsalerate.Text)) & ")"

                        lblscheme.Text = ds1.Tables(0).Rows(0)(2) & " Dis%:" & ds1.Tables(0).Rows(0)(3)

                    End If
                End While

                ' Closing here frees the shared reader. If an exception is raised inside the loop,
                ' this line is skipped.
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Dim i As Integer
            For i = 0 To DataGridView1itemlist.Rows.Count - 1
                ' Colouring only applies when cmbcolourstock reads "Y". A stock cell with a
                ' nonzero value becomes pale green, and a zero or non-numeric one becomes red.
                If cmbcolourstock.Text = "Y" Then
                    If Val(DataGridView1itemlist.Rows(i).Cells(1).Value) <> 0 Then
                        DataGridView1itemlist.Rows(i).Cells(1).Style.BackColor = Color.PaleGreen
                    Else
                        DataGridView1itemlist.Rows(i).Cells(1).Style.BackColor = Color.Red
                    End If
                End If
            Next
        End If
        ' Focus goes back to the grid so keyboard navigation continues after the labels refresh.
        DataGridView1itemlist.Select()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.AddOwnedForm(saleorderquick)
        saleorderquick.Show()
    End Sub


    Private Sub txtrackno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrackno.KeyDown

        ' Enter moves focus on to the HSN code box, and other keys are left alone.
        If e.KeyCode = Keys.Enter Then
            txthsncode.Select()
        Else
        End If


    End Sub

    Private Sub txtrackno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrackno.TextChanged
    End Sub

    Private Sub txtsalerate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' On Enter, an empty or single-space rate is stored as "0" before focus moves to Button2,
        ' so later numeric reads see a number.
        If e.KeyCode = Keys.Enter Then
            If txtsalerate.Text = "" Or txtsalerate.Text = " " Then
                txtsalerate.Text = "0"
            End If

            Button2.Select()
        Else

        End If

    End Sub

    Private Sub txtsalerate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Codes 48 to 57 are the digits 0 to 9, and they pass through. Setting Handled discards
        ' any other key except backspace (8) and the period (46).
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        Else
            If (Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46) Then
                e.Handled = True
            End If
        End If


        'For Decimals
        If Asc(e.KeyChar) = 46 And txtsalerate.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtsalerate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub txtcessper_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcessper.KeyPress
        ' Uses the same digit, backspace and single-period filter as the sale rate box.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        Else
            If (Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46) Then
                e.Handled = True
            End If
        End If


        'For Decimals
        If Asc(e.KeyChar) = 46 And txtcessper.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtcessper_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcessper.TextChanged
    End Sub
    ''' <summary>
    ''' Uses the same filter for the cess amount, allowing at most one decimal point.
    ''' </summary>
    Private Sub txtcessamt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcessamt.KeyPress
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        Else
            If (Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46) Then
                e.Handled = True
            End If
        End If


        'For Decimals
        If Asc(e.KeyChar) = 46 And txtcessamt.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtcessamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcessamt.TextChanged
    End Sub


End Class
