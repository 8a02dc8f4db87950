' Shows a stock report form. Clicking a product row in the item list highlights that row, splits
' the product's loose total into packs and loose units, and lists its batch rows from stockentry
' in a second grid. Keys pressed on the item list open related forms, load a product into the
' product entry form for editing, or delete a product that has no stock entries. Every query
' shares the cnt, cmd and reader members of the connection object, so each reader is closed after
' its read loop before another command reuses them. Form load reads display settings from
' salessetup, and casestockcurrent fills a pack split column for every row.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Partial Public Class stockreportshortwho
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Item list grid. Column 0 holds the product name used as the parameter of every lookup. The
    ''' click handler splits column 6, while casestockcurrent reads column 5 and writes column 6.
    ''' </summary>
    Friend WithEvents DataGridView1itemlist As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Batch grid that takes six values per stockentry row: total stock, batch, MRP, sale rate,
    ''' purchase rate and expiry. It is hidden whenever the selected product has no batches.
    ''' </summary>
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Receives the "packs - loose" text computed when an item row is clicked.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Caption loaded on form load from the qtyloosename value in salessetup.
    ''' </summary>
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblgstper As System.Windows.Forms.Label
    Friend WithEvents lblhsncode As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text set on form load from the stockclourshow value in salessetup.
    ''' </summary>
    Friend WithEvents cmbstockcolourshow As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lblqtyloose As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents lblqtydata As System.Windows.Forms.Label

    ''' <summary>
    ''' Handles a click on the item list: it restyles the rows, computes the pack split for the
    ''' current row, reloads that row's batches, then calls iteminfodetals.
    ''' </summary>
    Private Sub DataGridView1ALLNOBATCH_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1itemlist.CellClick
        ' Repaints every row. Only rows with a selected cell among the first six columns become
        ' gray with white text; all others revert to white with black text, which clears the
        ' highlight left by the previous click.
        For icount = 0 To DataGridView1itemlist.Rows.Count - 1
            If DataGridView1itemlist.Rows(icount).Cells(0).Selected = True Or DataGridView1itemlist.Rows(icount).Cells(1).Selected = True Or DataGridView1itemlist.Rows(icount).Cells(2).Selected = True Or DataGridView1itemlist.Rows(icount).Cells(3).Selected = True Or DataGridView1itemlist.Rows(icount).Cells(4).Selected = True Or DataGridView1itemlist.Rows(icount).Cells(5).Selected = True Then
                DataGridView1itemlist.Rows(icount).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1itemlist.Rows(icount).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1itemlist.Rows(icount).DefaultCellStyle.BackColor = Color.White
                DataGridView1itemlist.Rows(icount).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next

        Try
            'For BILL QTYTABLE
            Dim qtyrecord As String = ""
            ' The first selected column is the literal 1, so any matching product row reaches the
            ' pack split branch, with packqty read as column 1. When no product matches, the loop
            ' body never runs and TextBox1 keeps its previous text.
            connection.cmd = New OleDbCommand("select 1,pr.packqty from productname pr where pr.productname=?", connection.cnt)
            ' Appending an empty string turns a Nothing cell value into an empty String, so the
            ' parameter is always a string.
            connection.cmd.Parameters.AddWithValue("?", DataGridView1itemlist.CurrentRow.Cells(0).Value & "")
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                If IsDBNull(connection.reader(0)) Then
                    If DataGridView1itemlist.CurrentRow.Cells(1).Value = "" Then
                        DataGridView1itemlist.CurrentRow.Cells(0).Value = ""
                    Else
                        DataGridView1itemlist.CurrentRow.Cells(0).Value = 0
                    End If
                ElseIf connection.reader(0) = 0 Then
                    If DataGridView1itemlist.CurrentRow.Cells(1).Value = "" Then
                        DataGridView1itemlist.CurrentRow.Cells(0).Value = ""
                    Else
                        DataGridView1itemlist.CurrentRow.Cells(0).Value = 0
                    End If
                Else
                    Dim qtyrecord1 As String = ""
                    Dim qty As Integer = 0
                    Dim qty1 As Integer = 0
                    ' Counts the loose total in column 6 one unit at a time and rolls every packqty
                    ' units into one pack. For example, 25 units with packqty 10 gives "2 - 5".
                    ' Val turns an empty or non-numeric cell into 0, so the loop does not run and
                    ' the result is "0 - 0".
                    For i = 0 To Val(DataGridView1itemlist.CurrentRow.Cells(6).Value) - 1
                        qty1 = qty1 + 1
                        ' A null packqty never completes a pack. Neither does 0, since qty1 is at
                        ' least 1 when compared. In both cases the result is "0 - N", so 7 units
                        ' gives "0 - 7". An exact multiple such as 20 units with packqty 10 gives
                        ' "2 - 0".
                        If Not IsDBNull(connection.reader(1)) AndAlso qty1 = connection.reader(1) Then
                            qty = qty + 1
                            qty1 = 0
                        End If
                    Next
                    qtyrecord1 = qty & " - " & qty1
                    TextBox1.Text = qtyrecord1
                End If
            End While
            connection.reader.Close()
        Catch ex As Exception
            ' Closing an open reader here keeps the shared reader from blocking the batch query
            ' below on the same connection.
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
            MsgBox(ex.Message)
        End Try

        ' Clearing first makes the batch grid show only the clicked product's batches. This query
        ' runs outside the Try, so an error here leaves the handler without reaching
        ' iteminfodetals.
        DataGridView2.Rows.Clear()
        connection.cmd = New OleDbCommand("select totalstock,batchno,mrprate,salerate,purrate,expirydate from stockentry where productname=?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", DataGridView1itemlist.CurrentRow.Cells(0).Value & "")
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read
            DataGridView2.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5))
        End While
        connection.reader.Close()

        ' Hiding an empty grid means a product without stock entries shows no batch table at all.
        If DataGridView2.Rows.Count > 0 Then
            DataGridView2.Show()
        Else
            DataGridView2.Hide()
        End If

        iteminfodetals()
    End Sub
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1itemlist.CellContentClick

    End Sub

    Private Sub DataGridView1ALLNOBATCH_CellContextMenuStripChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1itemlist.CellContextMenuStripChanged

    End Sub

    ''' <summary>
    ''' Keyboard commands on the item list. Escape closes the form after confirmation, Shift shows
    ''' the details group, F2 and F3 open related forms, F4 loads the product for editing, and
    ''' Delete removes a product that has no stock.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1itemlist.KeyDown

        If e.KeyCode = Keys.Escape Then
            Dim result3 As Integer = MsgBox("DO YOU WANT TO HOMEPAGE", MsgBoxStyle.Information + MsgBoxStyle.YesNo)
            If result3 = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If

        ' Shift shows the detail group and refreshes it through iteminfodetals, the same call the
        ' click handler makes after loading batches.
        If e.KeyCode = Keys.ShiftKey Then
            GroupBox2.Show()
            iteminfodetals()
        End If

        If e.KeyCode = Keys.F3 Then
            ' Adding it as an owned form keeps the product entry window in front of this form, and
            ' it closes with this form.
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()
        End If
        If e.KeyCode = Keys.F2 Then
            Me.AddOwnedForm(producthistory)
            producthistory.Show()
            ' Prefills the history form with the current row's product name and with the start
            ' date from the date picker on the accountwork form.
            producthistory.txtname.Text = DataGridView1itemlist.CurrentRow.Cells(0).Value
            producthistory.DATETIMEPIKERreg.Text = accountwork.DateTimePicker1start.Text
        End If

        If e.KeyCode = Keys.F4 Then
            Dim result3 As Integer = MsgBox("DO YOU WANT TO PRODUCT UPDATE -------->", MsgBoxStyle.Information + MsgBoxStyle.YesNo)
            If result3 = MsgBoxResult.Yes Then
                Try 'production update
                    Me.AddOwnedForm(productnameentry)
                    productnameentry.Show()
                    ' Puts the product entry form into edit mode: CheckBox3 is locked, Button1 and
                    ' Button3 are shown, and Button7 is hidden.
                    productnameentry.CheckBox3.Enabled = False
                    productnameentry.Button1.Show()
                    productnameentry.Button3.Show()
                    productnameentry.Button7.Hide()
                    Dim ds As New DataSet
                    ' With select *, the fields below are mapped by column position 0 to 18, so
                    ' they depend on the column order of the productname table. When no product
                    ' matches, Rows(0) raises an error that the Catch reports.
                    Dim str As String = "select * from productname where productname=?"
                    Dim sda As New OleDbDataAdapter(str, connection.cnt)
                    sda.SelectCommand.Parameters.AddWithValue("?", DataGridView1itemlist.CurrentRow.Cells(0).Value & "")
                    Dim scd As New OleDbCommandBuilder(sda)
                    sda.Fill(ds, "productname")
                    productnameentry.txtserialno.Text = ds.Tables(0).Rows(0)(0)
                    productnameentry.cmbgroup.Text = ds.Tables(0).Rows(0)(1)
                    productnameentry.cmbproductname.Text = ds.Tables(0).Rows(0)(2)
                    ' Column 2 fills both the name combo and txtproductnamedit, just as column 7
                    ' below fills both txtpack2loose and txtoldpack.
                    productnameentry.txtproductnamedit.Text = ds.Tables(0).Rows(0)(2)
                    productnameentry.txtcompanyname.Text = ds.Tables(0).Rows(0)(3)
                    productnameentry.txtmfg.Text = ds.Tables(0).Rows(0)(4)
                    productnameentry.cmbunit.Text = ds.Tables(0).Rows(0)(5)
                    productnameentry.txtpack1.Text = ds.Tables(0).Rows(0)(6)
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
                    MsgBox(ex.Message)
                End Try

                Try 'report refresh stock enty batch
                    ' Each stockentry row overwrites the same text boxes, so after the loop they
                    ' hold the last batch the reader returned. With no batches they keep their
                    ' previous text.
                    connection.cmd = New OleDbCommand("select batchno,oppqty,mrprate,salerate,traderate,purrate from stockentry where productname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", DataGridView1itemlist.CurrentRow.Cells(0).Value & "")
                    connection.reader = connection.cmd.ExecuteReader
                    While connection.reader.Read
                        productnameentry.txtbatch.Text = connection.reader(0)
                        productnameentry.txtbatchnoedit.Text = connection.reader(0)
                        productnameentry.txtoppqty.Text = connection.reader(1)
                        productnameentry.txtmrp.Text = connection.reader(2)
                        productnameentry.txtsale.Text = connection.reader(3)
                        productnameentry.txttrade.Text = connection.reader(4)
                        productnameentry.txtpur.Text = connection.reader(5)

                    End While
                    connection.reader.Close()
                Catch ex As Exception
                    If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
                    MsgBox(ex.Message)
                End Try
                ' This runs only when the update was confirmed. If the item has any stock entry,
                ' the box quantity cannot be edited.
                connection.cmd = New OleDbCommand("select productname from stockentry where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", DataGridView1itemlist.CurrentRow.Cells(0).Value & "")
                connection.reader = connection.cmd.ExecuteReader
                ' Any one returned row is enough. The loop only disables the box and never
                ' re-enables it.
                While connection.reader.Read
                    productnameentry.txtboxqty.Enabled = False

                End While
                connection.reader.Close()
            End If

        End If
        ' Deletion is refused while any stockentry row names this product. The reader is closed
        ' before Exit Sub so the shared reader is not left open.
        If e.KeyCode = Keys.Delete Then
            connection.cmd = New OleDbCommand("select productname from stockentry where productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", DataGridView1itemlist.CurrentRow.Cells(0).Value & "")
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                If connection.reader(0) = DataGridView1itemlist.CurrentRow.Cells(0).Value Then
                    MsgBox(" <- SORRY NO ITEM DELETE PLEASE 1ST DELETE STOCK. ->")
                    connection.reader.Close()
                    Exit Sub
                End If
            End While
            connection.reader.Close()
            Dim result3 As Integer = MsgBox("DO YOU WANT TO ITEM DELETE -------->", MsgBoxStyle.Information + MsgBoxStyle.YesNo)
            If result3 = MsgBoxResult.Yes Then
                ' The delete runs only after the stock check found nothing and the user confirmed.
                ' The grid row is then removed so the list matches the table without reloading.
                connection.cmd = New OleDbCommand("delete from productname where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", DataGridView1itemlist.CurrentRow.Cells(0).Value & "")
                connection.cmd.ExecuteNonQuery()
                DataGridView1itemlist.Rows.Remove(DataGridView1itemlist.CurrentRow)
            End If

        End If
    End Sub
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub DataGridView2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2.KeyDown
        ' Escape hands focus back to the item list so its key commands work again.
        If e.KeyCode = Keys.Escape Then
            DataGridView1itemlist.Select()
        Else


        End If


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub stockreportshort_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus

    End Sub
    Private Sub stockreportshort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts with the grids, groups and picture hidden. The click handler shows the batch grid
        ' later when a product has batches.
        DataGridView1itemlist.Hide()
        GroupBox1.Hide()
        GroupBox2.Hide()
        PictureBox1.Hide()
        DataGridView2.Hide()

        connection.cmd = New OleDbCommand("select qtyloosename,stockclourshow from salessetup", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        ' If salessetup has several rows, each overwrites the previous one, so the last row read
        ' sets the caption and the colour text.
        While (connection.reader.Read())
            Label5.Text = connection.reader(0)
            cmbstockcolourshow.Text = connection.reader(1)
        End While
        connection.reader.Close()
    End Sub
    ''' <summary>
    ''' Writes the same pack split into column 6 for every row of the item list. This version looks
    ''' products up by product name and splits by pack2.
    ''' </summary>
    Sub casestockcurrent()
        Try 'For BILL QTYTABLE
            Dim qtyrecord As String = ""
            ' Runs one query per grid row. The Try wraps the whole loop, so an error on any row
            ' shows its message and skips the remaining rows.
            For icount = 0 To DataGridView1itemlist.Rows.Count - 1
                connection.cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", DataGridView1itemlist.Rows(icount).Cells(0).Value)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    If IsDBNull(connection.reader(0)) Then
                        If DataGridView1itemlist.Rows(icount).Cells(1).Value = "" Then
                            DataGridView1itemlist.Rows(icount).Cells(0).Value = ""
                        Else
                            DataGridView1itemlist.Rows(icount).Cells(0).Value = 0
                        End If
                    ElseIf connection.reader(0) = 0 Then
                        If DataGridView1itemlist.Rows(icount).Cells(1).Value = "" Then
                            DataGridView1itemlist.Rows(icount).Cells(0).Value = ""
                        Else
                            DataGridView1itemlist.Rows(icount).Cells(0).Value = 0
                        End If
                    Else
                        Dim qtyrecord1 As String = ""
                        Dim qty As Integer = 0
                        Dim qty1 As Integer = 0
                        ' Splits column 5 into packs of pack2 units and writes the result to
                        ' column 6. For example, 23 units with a pack2 of 10 gives "2 - 3".
                        For i = 0 To Val(DataGridView1itemlist.Rows(icount).Cells(5).Value) - 1
                            qty1 = qty1 + 1
                            If qty1 = connection.reader(1) Then
                                qty = qty + 1
                                qty1 = 0
                            End If
                        Next
                        qtyrecord1 = qty & " - " & qty1
                        DataGridView1itemlist.Rows(icount).Cells(6).Value = qtyrecord1
                    End If
                End While
                connection.reader.Close()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        ' Only toggles the visibility of column 0. Its values stay in the grid, so lookups by
        ' product name keep working while it is hidden.
        If CheckBox1.Checked = True Then
            DataGridView1itemlist.Columns(0).Visible = True

        Else
            DataGridView1itemlist.Columns(0).Visible = False
        End If
    End Sub
End Class
