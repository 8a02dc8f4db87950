' Handles the keys pressed on the product lookup grid of this form, and checks the sale grid
' against the product master. Pressing Enter on a product row does four things: it copies the name
' into the entry box, fills the batch grid and rate boxes from stockentry, lists earlier purchase
' lines of that product for the account in txtname, and then hands focus to the batch box. F4
' opens productnameentry in update mode and loads the selected product's master row and opening
' batches into it. Every query reuses connection.cmd and connection.reader, so each reader is
' closed before the next ExecuteReader. Clicking the sale grid recolours its name and tax cells by
' comparing them with the productname table.
Imports System.Data.OleDb
Imports System.Drawing

Partial Public Class purwhosalepos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The key checks are separate If blocks, so at most one action fires per key, but the
    ''' CheckBox4 check at the end runs for every key except Back, since Enter, F4 and that check
    ''' all sit in the Else of the Back test.
    ''' </summary>
    Private Sub DataGridView3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView3.KeyDown
        ' Keys.Menu is the Alt key.
        If e.KeyCode = Keys.Menu Then
            AddOwnedForm(saleorderquick)
            saleorderquick.Show()
        End If


        If e.KeyCode = Keys.ShiftKey Then
            GroupBox7item.Show()
        End If


        If e.KeyCode = Keys.F7 Then
            AddOwnedForm(producthistory)
            producthistory.Show()
            ' Column 0 of the lookup grid holds the product name used by every lookup below.
            producthistory.txtname.Text = DataGridView3.CurrentRow.Cells(0).Value
            producthistory.DATETIMEPIKERreg.Text = accountwork.DateTimePicker1start.Text
        End If
        If e.KeyCode = Keys.F3 Then
            AddOwnedForm(productnameentry)
            productnameentry.Show()
        End If
        If e.KeyCode = Keys.Escape Then
            DataGridView3.Hide()
        End If
        ' Back sends focus back to the name box and skips the Enter, F4 and CheckBox4 handling.
        If e.KeyCode = Keys.Back Then
            txtproductname.Select()
        Else
            If e.KeyCode = Keys.Enter Then
                ' Unchecking CheckBox4 here means the check at the end of this method does not
                ' reopen GroupBox7item after a product is chosen.
                CheckBox4.Checked = False
                txtproductname.Text = DataGridView3.CurrentRow.Cells(0).Value
                DataGridView3.Hide()
                txtproductname.BackColor = Color.White
                txtpurrate.BackColor = Color.Yellow
                GroupBox7batchdetails.Show()
                DataGridView4posgride.Show()
                DataGridView4batch.Show()
                ' Clearing first stops a repeated Enter from appending the same batches twice.
                DataGridView4batch.Rows.Clear()
                ' Each stockentry row for the product becomes one grid row, with the eight columns
                ' in the order selected.
                connection.cmd = New OleDbCommand("select batchno,totalstock,mrprate,SaleRate,purrate,traderate,scheme,expirydate from stockentry where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read
                    DataGridView4batch.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7))
                Loop
                connection.reader.Close()
                connection.reader.Close()
                '//////////rate use
                connection.cmd = New OleDbCommand("select mrprate,traderate,purrate from stockentry  where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)
                ' The loop overwrites the rate boxes on every row, so the last row returned wins;
                ' with no ORDER BY, batches with MRP 10 then 12 leave txtmrp at 12. A row with a
                ' null mrprate only sets txtbatchno to "0" and leaves the rate boxes as they were.
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read
                    If IsDBNull(connection.reader(0)) = True Then
                        txtbatchno.Text = "0"
                    Else
                        txtmrp.Text = connection.reader(0)
                        txttraderate.Text = connection.reader(1)

                        txtpurrate.Text = connection.reader(2)
                    End If
                Loop
                connection.reader.Close()

                DataGridView1purinfo.Show()
                DataGridView1purinfo.Rows.Clear()
                ' Only purchase lines from the account named in txtname are listed, not those from
                ' every supplier.
                connection.cmd = New OleDbCommand("select invdate,entryno,saleqty,salefree,purrate,disper1 from purchaseentrydetail  where productname=? and accountname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)
                connection.cmd.Parameters.AddWithValue("?", txtname.Text)
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read
                    ' Quantity and free quantity are joined into one cell, so 10 bought with 2
                    ' free shows as "10+2".
                    DataGridView1purinfo.Rows.Add(connection.reader(0), connection.reader(1), (connection.reader(2) & "+" & connection.reader(3)), connection.reader(4), connection.reader(5))
                Loop
                connection.reader.Close()
                DataGridView4posgride.Hide()
                GroupBox7itemgride.Hide()
                ' Focus moves to the batch box, the next field in the entry sequence.
                txtbatchno.Select()
            End If

            If e.KeyCode = Keys.F4 Then
                ' The form is opened and filled only when the user answers Yes.
                If MsgBox("DO YOU WANT TO PRODUCT UPDATE -------->", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                    Try
                        AddOwnedForm(productnameentry)
                        productnameentry.Show()
                        productnameentry.lblproductutentrytype.Text = "UPDATE.PRODUCT"
                        purchaseentry.txtboxpack.Enabled = True
                        productnameentry.CheckBox3.Enabled = False
                        productnameentry.Button1.Show()
                        productnameentry.Button3.Show()
                        productnameentry.Button7.Hide()
                        productnameentry.Label3.Text = "Hindi" & " " & "Name:"
                        productnameentry.txtproductnamedit.Text = ""
                        Dim ds As New DataSet
                        Dim str As String
                        str = "select * from productname where productname=?"
                        Dim da As New OleDbDataAdapter(str, cnt)
                        ' The name is converted to String so an empty cell is passed as text
                        ' rather than as a null parameter.
                        da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                        Dim cb As New OleDbCommandBuilder(da)
                        da.Fill(ds, "productname")
                        ' Columns are read by position: 0 to 18 and 22 to 25 go to the form, and
                        ' 19 to 21 are not loaded. If the product has no row, Rows(0) throws, the
                        ' Catch shows the message, and the fields after that point stay unfilled.
                        productnameentry.txtserialno.Text = ds.Tables(0).Rows(0).Item(0)
                        productnameentry.cmbgroup.Text = ds.Tables(0).Rows(0).Item(1)
                        productnameentry.cmbproductname.Text = ds.Tables(0).Rows(0).Item(2)
                        productnameentry.txtproductnamedit.Text = ds.Tables(0).Rows(0).Item(2)
                        productnameentry.txtcompanyname.Text = ds.Tables(0).Rows(0).Item(3)
                        productnameentry.txtmfg.Text = ds.Tables(0).Rows(0).Item(4)
                        productnameentry.cmbunit.Text = ds.Tables(0).Rows(0).Item(5)
                        productnameentry.txtpack1.Text = ds.Tables(0).Rows(0).Item(6)
                        ' Column 7 fills both the loose-pack box and the old-pack box with the
                        ' same value.
                        productnameentry.txtpack2loose.Text = ds.Tables(0).Rows(0).Item(7)
                        productnameentry.txtoldpack.Text = ds.Tables(0).Rows(0).Item(7)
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
                        productnameentry.txtsalerate.Text = ds.Tables(0).Rows(0).Item(22)
                        productnameentry.txtcessper.Text = ds.Tables(0).Rows(0).Item(23)
                        productnameentry.txtcessamt.Text = ds.Tables(0).Rows(0).Item(24)
                        productnameentry.txtrackno.Text = ds.Tables(0).Rows(0).Item(25)

                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try

                    Try
                        ' The opening-stock grid is keyed on txtproductnamedit. If the load above
                        ' failed before that box was set, it still holds the "" from earlier, so
                        ' the query looks for an empty name.
                        productnameentry.CheckBox3.Checked = True
                        productnameentry.GroupBox4.Show()
                        productnameentry.DataGridView1opening.Rows.Clear()
                        connection.cmd = New OleDbCommand("select batchno,oppqty,opploose,mrprate,salerate,traderate,purrate,expirydate from stockentry where productname=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("?", productnameentry.txtproductnamedit.Text)
                        connection.reader = connection.cmd.ExecuteReader
                        Do While connection.reader.Read
                            productnameentry.DataGridView1opening.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7))
                        Loop
                        connection.reader.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If

                ' This check runs whenever F4 is pressed, even when the user answered No. If the
                ' product has any stockentry row, txtboxqty is disabled; one row is enough, since
                ' each pass sets the same value.
                connection.cmd = New OleDbCommand("select productname from stockentry where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read
                    productnameentry.txtboxqty.Enabled = False
                Loop
                connection.reader.Close()
            End If
            ' A checked CheckBox4, set by clicking the sale grid, reopens the item group box after
            ' the key is handled.
            If CheckBox4.Checked = True Then
                GroupBox7item.Show()
            End If
        End If

    End Sub
  
    ''' <summary>
    ''' CheckBox3 simply mirrors the lookup grid's visibility.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            DataGridView3.Show()
        Else
            DataGridView3.Hide()
        End If
    End Sub


    Private Sub Button1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub


    ''' <summary>
    ''' Clicking any sale cell marks CheckBox4, which makes the next non-Back key on the lookup grid
    ''' reopen GroupBox7item, and then refreshes the cell colours.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1sale.CellClick
        CheckBox4.Checked = True
        CheckBox4.Show()
        Call itemcoloursetup()
    End Sub
    ''' <summary>
    ''' Runs two lookups per sale row, first the tax column (cell 7) and then the name (cell 0).
    ''' Rows whose product is not found return no record and keep their current colours.
    ''' </summary>
    Sub itemcoloursetup()
        For x As Integer = 0 To DataGridView1sale.Rows.Count - 1
            Try
                connection.cmd = New OleDbCommand("select saletax from productname where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(x).Cells(0).Value))
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read
                    ' The stored sale tax is compared with the numeric value of cell 7, so a
                    ' master rate of 12 against a cell showing "5" turns the cell red with white
                    ' text.
                    If connection.reader(0) <> Val(DataGridView1sale.Rows(x).Cells(7).Value) Then
                        DataGridView1sale.Rows(x).Cells(7).Style.BackColor = Color.Red
                        DataGridView1sale.Rows(x).Cells(7).Style.ForeColor = Color.White
                    Else
                        DataGridView1sale.Rows(x).Cells(7).Style.BackColor = Color.White
                        DataGridView1sale.Rows(x).Cells(7).Style.ForeColor = Color.Black
                    End If
                Loop
                connection.reader.Close()
            Catch ex As Exception
                ' Closing the reader here lets the next ExecuteReader on the shared connection run
                ' after a failure.
                If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
                MsgBox(ex.Message)
            End Try
            Try
                connection.cmd = New OleDbCommand("select productname from productname where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(x).Cells(0).Value))
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read
                    ' Because the query already filters on an equal name, a cell turns red only
                    ' where the database match and this in-code <> comparison disagree.
                    If connection.reader(0) <> DataGridView1sale.Rows(x).Cells(0).Value Then
                        DataGridView1sale.Rows(x).Cells(0).Style.BackColor = Color.Red
                        DataGridView1sale.Rows(x).Cells(0).Style.ForeColor = Color.White
                    Else
                        DataGridView1sale.Rows(x).Cells(0).Style.BackColor = Color.White
                        DataGridView1sale.Rows(x).Cells(0).Style.ForeColor = Color.Black
                    End If
                Loop
                connection.reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Next
    End Sub
End Class
