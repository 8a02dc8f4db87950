' Shows details for the product selected in DataGridView1. It reads the product's master record
' from productname and its rate figures from stockentry over the form-level connection cnt, then
' can colour the stock column red or green. iteminfodetals resets each group of labels to
' placeholders before querying. Each group runs in its own Try, so a failure in the first does not
' stop the second. The rate lookup uses the form-level cmd and reader.
Imports System.Data.OleDb
Partial Public Class inventoryproductlistsaleposother
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents lblgroupname As System.Windows.Forms.Label
    Friend WithEvents lblmrp As System.Windows.Forms.Label
    Friend WithEvents cmbcolourstock As System.Windows.Forms.ComboBox

    Dim groupname As String
    ''' <summary>
    ''' Does nothing but refocus the grid when it has no rows. The current row's first cell is the
    ''' product-name key for both lookups.
    ''' </summary>
    Sub iteminfodetals()

        If DataGridView1.Rows.Count > 0 Then
            '----------------------------Item Pack Stock Listing-----------------------------------
            Dim dap As OleDbDataAdapter
            Dim ds As DataSet
            Dim sql As String
            Dim cb As OleDbCommandBuilder

            Try
                ' Placeholders are set first. If no product matches, Rows(0) throws and the
                ' message box appears, but the previous product's values are not left on screen.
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

                ds = New DataSet
                sql = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2,minqty,rackno,groupname from productname where productname=?"
                dap = New OleDb.OleDbDataAdapter(sql, cnt)
                ' OleDb parameters are positional, so the "?" name is ignored and only order
                ' counts. Convert.ToString turns an empty cell into an empty string.
                dap.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                cb = New OleDb.OleDbCommandBuilder(dap)
                dap.Fill(ds, "productname")
                ' A DBNull column cannot convert to String and throws, so filling stops at that
                ' column. Later labels keep their placeholders.
                lblhsncode.Text = ds.Tables(0).Rows(0).Item(0)
                lblgstper.Text = ds.Tables(0).Rows(0).Item(1)
                lblsalt.Text = ds.Tables(0).Rows(0).Item(2)
                lblbarcode.Text = ds.Tables(0).Rows(0).Item(3)
                lblperbox.Text = ds.Tables(0).Rows(0).Item(4)
                lblconvpack.Text = ds.Tables(0).Rows(0).Item(5)
                lblminqty.Text = ds.Tables(0).Rows(0).Item(6)
                lblrackno.Text = ds.Tables(0).Rows(0).Item(7)

                lblgroupname.Text = ds.Tables(0).Rows(0).Item(8)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            '-----------------------------------Item Rate Details--------------------------------------
            Try
                lblpurrate.Text = "-"
                lblsalerate.Text = "-"
                lblscheme.Text = "-"
                lblprofitper.Text = "-"
                ' The count decides whether stockentry holds any row for this product. The reader
                ' yields one row holding that count.
                cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    If reader(0) > 0 Then
                        Dim ds3 As DataSet
                        Dim sql3 As String
                        Dim cb3 As OleDbCommandBuilder
                        ds3 = New DataSet
                        Dim dap3 As OleDbDataAdapter
                        ' The query has no ORDER BY, so which batch supplies the rates shown
                        ' depends on the row order the database returns.
                        sql3 = "select purrate,salerate,scheme,disper,mrprate from stockentry where productname=?"
                        dap3 = New OleDb.OleDbDataAdapter(sql3, cnt)
                        dap3.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                        cb3 = New OleDb.OleDbCommandBuilder(dap3)
                        dap3.Fill(ds3, "stockentry")
                        lblpurrate.Text = ds3.Tables(0).Rows(0).Item(0)
                        lblsalerate.Text = ds3.Tables(0).Rows(0).Item(1)
                        lblmrp.Text = ds3.Tables(0).Rows(0).Item(4)
                        ' Shows purchase minus sale as a percent of purchase. For example, purrate
                        ' 100 and salerate 120 give (100-120)*100/100 = -20, shown as "-20 (Profit
                        ' Amt:.-20)". Val yields Doubles, so a zero purrate gives Infinity or NaN
                        ' rather than an exception.
                        lblprofitper.Text = Math.Round((Val(Val(lblpurrate.Text) - Val(lblsalerate.Text)) * 100 / Val(lblpurrate.Text)), 2) & " (Profit Amt:." & Val(Val(lblpurrate.Text) - Val(lblsalerate.Text)) & ")"
                        ' Concatenates the scheme column with the discount percent, for example
                        ' "2+1 Dis%:5".
                        lblscheme.Text = ds3.Tables(0).Rows(0).Item(2) & " Dis%:" & ds3.Tables(0).Rows(0).Item(3)

                    End If
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            '--------------Selec Product color---------------------------------------'
            For p = 0 To DataGridView1.Rows.Count - 1

                ' Colouring runs only when the combo reads exactly "Y". Val of an empty or
                ' non-numeric stock cell is 0, so such rows turn red.
                If cmbcolourstock.Text = "Y" Then
                    If Val(DataGridView1.Rows(p).Cells(1).Value) = 0 Then

                        DataGridView1.Rows(p).Cells(1).Style.BackColor = Color.Red
                    Else
                        DataGridView1.Rows(p).Cells(1).Style.BackColor = Color.PaleGreen
                    End If
                End If
            Next
        End If


        DataGridView1.Select()
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Making this form the owner keeps saleorderquick above it and minimises or closes it
        ' along with this form.
        Me.AddOwnedForm(saleorderquick)
        saleorderquick.Show()

    End Sub

    Private Sub txtrackno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Enter moves focus to the HSN code box; every other key is left to normal handling.
        If e.KeyCode = Keys.Enter Then
            txthsncode.Select()
        Else

        End If
    End Sub

    Private Sub txtrackno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

End Class
