' Lists products with their total stock and, for the chosen product, splits that stock into packs
' and loose units and shows its batches. Loading reads the sales setup, then fills the item list
' from products joined to their stock entries. Clicking a row highlights it, writes the pack split
' into TextBox1 and refills the batch grid. Keys on the list open the product entry, history or
' edit forms, or delete a product that has no stock. Most queries share the command and reader in
' connection, so each block closes that reader before the next query opens one.
Imports System.Data.OleDb
Partial Public Class stockreportshortwhoerp2025
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Item list, one row per product: name, group, company, unit, sale rate and summed stock in
    ''' cells 0 to 5.
    ''' </summary>
    Friend WithEvents DataGridView1itemlist As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Batch grid for the current product, refilled on every click and hidden when that product has
    ''' no stock entries.
    ''' </summary>
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Receives the pack split of the current product's stock as "packs - loose".
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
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
    ''' Takes its text from the stockclourshow column of salessetup when the form loads.
    ''' </summary>
    Friend WithEvents cmbstockcolourshow As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lblqtyloose As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents lblqtydata As System.Windows.Forms.Label
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Clicking any cell repaints every row, then reads the current row's pack size and batches;
    ''' the highlighting and the lookups are separate steps.
    ''' </summary>
    Private Sub DataGridView1ALLNOBATCH_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1itemlist.CellClick
        Dim i As Integer


        Dim gr As Integer = 0
        For i = gr To DataGridView1itemlist.Rows.Count - 1

            ' A row turns gray when any of its first six cells is selected, so several selected
            ' rows all stay gray, while only CurrentRow drives the lookups below.
            If DataGridView1itemlist.Rows(i).Cells(0).Selected = True Or _
                DataGridView1itemlist.Rows(i).Cells(1).Selected = True Or _
                DataGridView1itemlist.Rows(i).Cells(2).Selected = True Or _
                DataGridView1itemlist.Rows(i).Cells(3).Selected = True Or _
                DataGridView1itemlist.Rows(i).Cells(4).Selected = True Or _
                DataGridView1itemlist.Rows(i).Cells(5).Selected = True Then
                DataGridView1itemlist.Rows(i).DefaultCellStyle.BackColor = Drawing.Color.Gray
                DataGridView1itemlist.Rows(i).DefaultCellStyle.ForeColor = Color.White

            Else
                DataGridView1itemlist.Rows(i).DefaultCellStyle.BackColor = Drawing.Color.White
                DataGridView1itemlist.Rows(i).DefaultCellStyle.ForeColor = Drawing.Color.Black

            End If
        Next


        Try
            Dim data1 As String = ""

            ' Column 0 is the literal 1 and column 1 is the product's pack size; the product is
            ' matched by the name in cell 0 of the current row.
            connection.cmd = New OleDbCommand("select 1,pr.packqty from productname pr where pr.productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemlist.CurrentRow.Cells(0).Value))
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                If IsDBNull(connection.reader(0)) Then
                    If DataGridView1itemlist.CurrentRow.Cells(1).Value = "" Then
                        DataGridView1itemlist.CurrentRow.Cells(0).Value = ""

                    Else
                        DataGridView1itemlist.CurrentRow.Cells(0).Value = 0
                    End If
                Else
                    If connection.reader(0) = 0 Then
                        If DataGridView1itemlist.CurrentRow.Cells(1).Value = "" Then
                            DataGridView1itemlist.CurrentRow.Cells(0).Value = ""

                        Else
                            DataGridView1itemlist.CurrentRow.Cells(0).Value = 0
                        End If
                    Else
                        ' Counts the stock in cell 5 one unit at a time and rolls every packqty
                        ' units into one pack: a stock of 25 with packqty 10 gives 2 packs and 5
                        ' loose, shown as "2 - 5".
                        Dim datas1 As String = ""
                        Dim data2 As Integer = 0
                        Dim data3 As Integer = 0
                        ' Val turns an empty or non-numeric cell into 0, so the loop does not run
                        ' and the result is "0 - 0"; a stock of 2.5 runs for j = 0 and 1 only.
                        For j As Double = 0 To Val(DataGridView1itemlist.CurrentRow.Cells(5).Value) - 1
                            data3 = data3 + 1
                            ' A null pack size never rolls over, so the whole stock is reported as
                            ' loose, e.g. "0 - 25".
                            If Not IsDBNull(connection.reader(1)) AndAlso data3 = connection.reader(1) Then
                                data2 = data2 + 1
                                data3 = 0
                            End If
                        Next
                        datas1 = data2 & " - " & data3
                        TextBox1.Text = datas1
                    End If
                End If
            End While
            connection.reader.Close()

        Catch ex As Exception
            ' Closes the shared reader if the error left it open, so the batch query below can
            ' open it again.
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
            MsgBox(ex.Message)
        End Try
        ' Clears the previous product's batches first; each stock entry then adds one row of total
        ' stock, batch number, MRP, sale rate, purchase rate and expiry.
        DataGridView2.Rows.Clear()
        connection.cmd = New OleDbCommand("select totalstock,batchno,mrprate,salerate,purrate,expirydate from stockentry where productname=?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemlist.CurrentRow.Cells(0).Value))
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read = True
            DataGridView2.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5))

        End While
        connection.reader.Close()
        If DataGridView2.Rows.Count > 0 Then
            DataGridView2.Show()
        Else
            DataGridView2.Hide()
        End If
        iteminfodetals()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1itemlist.CellContentClick
    End Sub

    Private Sub DataGridView1ALLNOBATCH_CellContextMenuStripChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1itemlist.CellContextMenuStripChanged


    End Sub

    ''' <summary>
    ''' Keyboard commands on the item list, each working on the current row: Escape leaves, Shift
    ''' shows details, F2 to F4 open other forms and Delete removes the product.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1itemlist.KeyDown

        If e.KeyCode = Keys.Escape Then
            Dim dialog As DialogResult
            ' MsgBox returns a MsgBoxResult whose Yes value matches DialogResult.Yes, so the form
            ' closes only on Yes.
            dialog = MsgBox("DO YOU WANT TO HOMEPAGE", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
            If dialog = DialogResult.Yes Then
                Me.Close()
            End If
        End If
        ' Shows the details group that the form hides on load, then refreshes its contents.
        If e.KeyCode = Keys.ShiftKey Then
            GroupBox2.Show()
            iteminfodetals()
        End If
        If e.KeyCode = Keys.F3 Then
            ' Registering the entry form as owned keeps it in front of this form and closes it
            ' along with this one.
            AddOwnedForm(productnameentry)
            productnameentry.Show()
        End If
        If e.KeyCode = Keys.F2 Then
            AddOwnedForm(producthistory)
            producthistory.Show()
            ' Hands the history form the selected product name and the start date from the
            ' accountwork form.
            producthistory.txtname.Text = DataGridView1itemlist.CurrentRow.Cells(0).Value
            producthistory.DATETIMEPIKERreg.Text = accountwork.DateTimePicker1start.Text
        End If
        If e.KeyCode = Keys.F4 Then
            Dim dialog As DialogResult
            dialog = MsgBox("DO YOU WANT TO PRODUCT UPDATE -------->", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
            If dialog = DialogResult.Yes Then
                Try
                    ' Opens the entry form in edit mode by disabling CheckBox3, showing Button1
                    ' and Button3 and hiding Button7.
                    AddOwnedForm(productnameentry)
                    productnameentry.Show()
                    productnameentry.CheckBox3.Enabled = False
                    productnameentry.Button1.Show()
                    productnameentry.Button3.Show()
                    productnameentry.Button7.Hide()


                    Dim ds As New DataSet
                    Dim sql As String
                    Dim Ad1 As OleDbDataAdapter
                    Dim cb As OleDbCommandBuilder
                    ' Loads the full product row so its fields can be copied into the entry form
                    ' by position.
                    sql = "select * from productname where productname=?"
                    Ad1 = New OleDbDataAdapter(sql, connection.cnt)
                    Ad1.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemlist.CurrentRow.Cells(0).Value))
                    cb = New OleDbCommandBuilder(Ad1)
                    Ad1.Fill(ds, "productname")
                    ' Columns are read by position, so this mapping follows the column order of
                    ' the productname table. A missing row or a null column raises an error that
                    ' the Catch reports, and fields after that point keep their old text.
                    productnameentry.txtserialno.Text = ds.Tables(0).Rows(0)(0)
                    productnameentry.cmbgroup.Text = ds.Tables(0).Rows(0)(1)
                    productnameentry.cmbproductname.Text = ds.Tables(0).Rows(0)(2)
                    ' The name goes both into the combo and into a separate edit box, keeping the
                    ' stored name next to the editable one.
                    productnameentry.txtproductnamedit.Text = ds.Tables(0).Rows(0)(2)
                    productnameentry.txtcompanyname.Text = ds.Tables(0).Rows(0)(3)
                    productnameentry.txtmfg.Text = ds.Tables(0).Rows(0)(4)
                    productnameentry.cmbunit.Text = ds.Tables(0).Rows(0)(5)
                    productnameentry.txtpack1.Text = ds.Tables(0).Rows(0)(6)
                    ' Column 7 fills both the loose-pack box and the old-pack box, so the form
                    ' holds the stored value beside any edit.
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

                Try
                    connection.cmd = New OleDbCommand("select batchno,oppqty,mrprate,salerate,traderate,purrate from stockentry where productname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemlist.CurrentRow.Cells(0).Value))
                    connection.reader = connection.cmd.ExecuteReader
                    ' Each batch overwrites the same text boxes, so with several stock entries the
                    ' fields show the last row read; with none they keep their earlier text.
                    Do While connection.reader.Read
                        productnameentry.txtbatch.Text = connection.reader(0)
                        productnameentry.txtbatchnoedit.Text = connection.reader(0)
                        productnameentry.txtoppqty.Text = connection.reader(1)
                        productnameentry.txtmrp.Text = connection.reader(2)
                        productnameentry.txtsale.Text = connection.reader(3)
                        productnameentry.txttrade.Text = connection.reader(4)
                        productnameentry.txtpur.Text = connection.reader(5)
                    Loop
                    connection.reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                ' This runs only when the update was confirmed. Once any stock entry
                ' exists for the item, its box quantity can no longer be edited.
                connection.cmd = New OleDbCommand("select productname from stockentry where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemlist.CurrentRow.Cells(0).Value))
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    productnameentry.txtboxqty.Enabled = False

                End While
                connection.reader.Close()
            End If
        End If
        If e.KeyCode = Keys.Delete Then
            ' Refuses the delete while any stock entry names this product, and closes the reader
            ' before leaving.
            connection.cmd = New OleDbCommand("select productname from stockentry where productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemlist.CurrentRow.Cells(0).Value))
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                ' The query already filters by this name, so any returned row fails the check and
                ' blocks the delete.
                If connection.reader(0) = DataGridView1itemlist.CurrentRow.Cells(0).Value Then
                    MsgBox(" <- SORRY NO ITEM DELETE PLEASE 1ST DELETE STOCK. ->")
                    connection.reader.Close()
                    Exit Sub
                End If
            End While
            connection.reader.Close()
            Dim dialog As DialogResult
            dialog = MsgBox("DO YOU WANT TO ITEM DELETE -------->", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
            If dialog = DialogResult.Yes Then
                ' Only the productname row is deleted, since the check above guarantees no stock
                ' entries remain for it.
                connection.cmd = New OleDbCommand("delete from productname where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemlist.CurrentRow.Cells(0).Value))
                connection.cmd.ExecuteNonQuery()

                ' Removes the grid row directly, so the list stays in step without reloading.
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
        ' Escape moves focus from the batch grid back to the item list.
        If e.KeyCode = Keys.Escape Then
            DataGridView1itemlist.Select()
        Else

        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub stockreportshort_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Hides the grids, groups and picture until data is ready. It then reads the setup and fills
    ''' the item list, showing it only once every row is added.
    ''' </summary>
    Private Sub stockreportshort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1itemlist.Hide()
        GroupBox1.Hide()
        GroupBox2.Hide()
        PictureBox1.Hide()
        DataGridView2.Hide()

        ' Label5 gets the name used for loose units. If salessetup has several rows, the last one
        ' read wins.
        connection.cmd = New OleDbCommand("select qtyloosename,stockclourshow from salessetup", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read = True

            Label5.Text = connection.reader(0)
            cmbstockcolourshow.Text = connection.reader(1)
        End While
        connection.reader.Close()
        ' The item list: each product with its stock in loose units (cell 5, which the clicks split
        ' into packs).
        connection.cmd = New OleDbCommand("select p.productname,p.groupname,p.companyname,p.unitname,p.salerate,sum(s.totalstock) from productname p inner join stockentry s on s.productname=p.productname group by p.productname,p.groupname,p.companyname,p.unitname,p.salerate order by p.productname", connection.cnt)
        ' Its own reader: each added row runs the list's SelectionChanged, which reads and closes
        ' the shared one.
        Dim itemreader As OleDbDataReader = connection.cmd.ExecuteReader
        ' The inner join drops products with no stock entry, and the sum adds stock across
        ' batches: batches of 10 and 15 give 25 in cell 5.
        While itemreader.Read = True
            DataGridView1itemlist.Rows.Add(itemreader(0), itemreader(1), itemreader(2), itemreader(3), itemreader(4), itemreader(5))
        End While
        itemreader.Close()
        ' Shown only after all rows are added, so the list never appears half filled.
        DataGridView1itemlist.Show()
    End Sub

End Class
