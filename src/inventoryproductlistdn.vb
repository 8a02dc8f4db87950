' Implements a product picker that opens over the debit note entry form, using that form's
' controls as input and output. On load it lists purchase rows for the account named on the debit
' note. Keystrokes in the main grid build a prefix search over the product master. Enter copies
' the chosen product and its batches back to the debit note. All queries share the command and
' reader held by the connection module, so each reader is closed before the next command is built
' on the same connection.
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing
Imports System
Public Class inventoryproductlistdn
    ''' <summary>
    ''' Set to 1 at the start of every key press, so the search there always takes the branch that
    ''' binds the grid to the query result.
    ''' </summary>
    Dim likeproduct As Decimal
    ''' <summary>
    ''' Flag for the Enter path: 0 until either purchase query returns a row, then 1. It decides
    ''' whether the stock-based fallback runs.
    ''' </summary>
    Dim readitemsale As Decimal
    ''' <summary>
    ''' Records which column held the current cell when a search key was typed.
    ''' </summary>
    Dim curcell As Integer
    Dim counter As Integer
    Dim CompanyName As String
    Dim groupname As String
    ''' <summary>
    ''' Highlights the row holding a selected cell in any of the first six columns as gray with
    ''' white text, and resets every other row to white with black text. The rows are rescanned on
    ''' each click, so only the selected row keeps the highlight.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        For i As Integer = 0 To DataGridView1.Rows.Count - 1

            If DataGridView1.Rows(i).Cells(0).Selected Or DataGridView1.Rows(i).Cells(1).Selected Or DataGridView1.Rows(i).Cells(2).Selected Or DataGridView1.Rows(i).Cells(3).Selected Or DataGridView1.Rows(i).Cells(4).Selected Or DataGridView1.Rows(i).Cells(5).Selected Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White

            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next i
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub


    ''' <summary>
    ''' Escape hands focus back to the debit note. Enter transfers the current product. F3 and F5
    ''' open the product master form, with F5 preloading the current row into it.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' The debit note is re-enabled before this form closes so the user can type in it
            ' again.
            debitnoteentry.Enabled = True
            debitnoteentry.txtproductname.Select()

            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("< --- Please Add Product Name --->")
            Else
                ' Column 0 of the current row holds the product name. Both the purchase queries
                ' and the fallback key on this value together with the account name.
                debitnoteentry.txtproductname.Text = DataGridView1.CurrentRow.Cells(0).Value
                readitemsale = 0
                debitnoteentry.Label37.Hide()
                debitnoteentry.DataGridView1ALLNOBATCH.Show()
                ' The batch grid is cleared first, so rows from an earlier pick do not mix with
                ' this product's batches.
                debitnoteentry.DataGridView1ALLNOBATCH.Rows.Clear()
                ' Each of the 12 selected values fills the batch grid column at the same position.
                ' Position 9 is the literal 0.
                connection.cmd = New OleDbCommand("select saleqty,salefree,batchno,mrprate,salerate,disper1,disamt1,expirydate,gstper,0,entryno,invdate from purchaseentrydetail where productname=? and accountname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@productname", debitnoteentry.txtproductname.Text)
                connection.cmd.Parameters.AddWithValue("@accountname", debitnoteentry.txtname.Text)
                connection.reader = connection.cmd.ExecuteReader
                ' readitemsale becomes 1 as soon as any row is read. The batch grid also takes
                ' focus inside the loop.
                While connection.reader.Read
                    debitnoteentry.DataGridView1ALLNOBATCH.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11))
                    readitemsale = 1
                    debitnoteentry.DataGridView1ALLNOBATCH.Select()
                End While
                connection.reader.Close()
                ' Repeats the same query against the second purchase table, so batches from both
                ' tables end up in one grid.
                connection.cmd = New OleDbCommand("select saleqty,salefree,batchno,mrprate,salerate,disper1,disamt1,expirydate,gstper,0,entryno,invdate from purchaseentrydetailest where productname=? and accountname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@productname", debitnoteentry.txtproductname.Text)
                connection.cmd.Parameters.AddWithValue("@accountname", debitnoteentry.txtname.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    debitnoteentry.DataGridView1ALLNOBATCH.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11))
                    readitemsale = 1
                    debitnoteentry.DataGridView1ALLNOBATCH.Select()
                End While
                connection.reader.Close()
                ' Neither purchase table had this product for this account. The batch list is
                ' instead built from stock, and Label37 is shown.
                If readitemsale = 0 Then
                    productbatchdetailsunreg()
                    debitnoteentry.Label37.Show()
                Else
                End If

                ' If even the stock fallback added nothing, this form is hidden rather than
                ' closed. The batch grid is hidden and the batch entry group box takes focus so a
                ' batch can be typed by hand.
                If debitnoteentry.DataGridView1ALLNOBATCH.Rows.Count = 0 Then
                    debitnoteentry.DataGridView1ALLNOBATCH.Hide()
                    Me.Hide()
                    debitnoteentry.GroupBox5.Show()
                    debitnoteentry.txtbatchnomiddile.Select()
                Else
                    ' A batch list exists. The product box is reset to white, the batch field is
                    ' marked green-yellow, and this form closes.
                    debitnoteentry.Enabled = True
                    debitnoteentry.txtproductname.BackColor = Color.White
                    debitnoteentry.txtbatchnomiddile.BackColor = Color.GreenYellow
                    debitnoteentry.Enabled = True
                    Me.Close()
                End If
            End If
        Else
            If e.KeyCode = Keys.F3 Then
                ' The product master form is owned by this form, so it stays above this picker.
                Me.AddOwnedForm(productnameentry)
                productnameentry.Show()
            End If
            If e.KeyCode = Keys.F5 Then
                Me.AddOwnedForm(productnameentry)
                productnameentry.Show()

                Try
                    ' Shows two buttons on the product form and hides a third before the fields
                    ' are filled.
                    productnameentry.Button1.Show()
                    productnameentry.Button3.Show()
                    productnameentry.Button7.Hide()
                    Dim DS As New DataSet
                    Dim SQL As String = "select * from productname where productname=?"
                    Dim DB As New OleDb.OleDbDataAdapter(SQL, connection.cnt)
                    ' Convert.ToString makes a null cell become an empty string instead of failing
                    ' the parameter.
                    DB.SelectCommand.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                    Dim cb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(DB)
                    ' If no product matches, Rows(0) below throws. The Catch turns that into a
                    ' message box and leaves the opened form unfilled.
                    DB.Fill(DS, "productname")

                    ' Fields are copied by column position from the product table. Position 3 is
                    ' skipped, so reordering that table's columns changes what each box receives.
                    productnameentry.txtserialno.Text = Convert.ToString(DS.Tables(0).Rows(0).Item(0))
                    productnameentry.cmbgroup.Text = Convert.ToString(DS.Tables(0).Rows(0).Item(1))
                    productnameentry.cmbproductname.Text = Convert.ToString(DS.Tables(0).Rows(0).Item(2))

                    productnameentry.txtmfg.Text = Convert.ToString(DS.Tables(0).Rows(0).Item(4))
                    productnameentry.cmbunit.Text = Convert.ToString(DS.Tables(0).Rows(0).Item(5))
                    productnameentry.txtpack1.Text = Convert.ToString(DS.Tables(0).Rows(0).Item(6))
                    productnameentry.txtpack2loose.Text = Convert.ToString(DS.Tables(0).Rows(0).Item(7))
                    productnameentry.txthsncode.Text = Convert.ToString(DS.Tables(0).Rows(0).Item(8))

                    productnameentry.cmbpurtax.Text = Convert.ToString(DS.Tables(0).Rows(0).Item(9))
                    productnameentry.cmbsaletax.Text = Convert.ToString(DS.Tables(0).Rows(0).Item(10))

                    productnameentry.cmbmedicine.Text = Convert.ToString(DS.Tables(0).Rows(0).Item(11))
                    productnameentry.cmbdays.Text = Convert.ToString(DS.Tables(0).Rows(0).Item(12))
                    productnameentry.cmbtime.Text = Convert.ToString(DS.Tables(0).Rows(0).Item(13))
                    productnameentry.cnbdose.Text = Convert.ToString(DS.Tables(0).Rows(0).Item(14))
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens the sale batch form only when column 1 of the current row is above zero. Otherwise it
    ''' re-enables the sale form and hides the batch form. When the grid is bound by the search
    ''' query, column 1 holds Qty_Loose.
    ''' </summary>
    Sub productbatchdetails()
        If DataGridView1.CurrentRow.Cells(1).Value > 0 Then
            salebatchshow.Show()
        Else
            saleentry.Enabled = True
            salebatchshow.Hide()
        End If
    End Sub

    Private Sub inventoryproductlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim RC As Integer
            ' DataGridView3 is rebuilt from scratch on each load. A marker row ("Pur...." then
            ' "Est....") is inserted before each table's rows so the two sources stay apart in one
            ' grid.
            DataGridView3.Rows.Clear()
            DataGridView3.Rows.Add("Pur....")

            connection.cmd = New OleDbCommand("select productname,batchno,saleqty,salefree,purrate,mrprate,expirydate,disper1,disamt1,gstper,amount,entryno from purchaseentrydetail where accountname=?", connection.cnt)
            ' The account comes from the debit note's name box, so that box must be filled before
            ' this form loads.
            connection.cmd.Parameters.AddWithValue("@accountname", debitnoteentry.txtname.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                DataGridView3.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11))
            End While
            connection.reader.Close()
            DataGridView3.Rows.Add("Est....")
            connection.cmd = New OleDbCommand("select productname,batchno,saleqty,salefree,purrate,mrprate,expirydate,disper1,disamt1,gstper,amount,entryno from purchaseentrydetailest where accountname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@accountname", debitnoteentry.txtname.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                DataGridView3.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11))
            End While
            connection.reader.Close()
            ' Colors only the two marker rows, found by their text in column 0, so the section
            ' headings stand out from the data rows.
            For RC = 0 To (DataGridView3.Rows.Count - 1)
                If DataGridView3.Rows(RC).Cells(0).Value = "Pur...." Then
                    DataGridView3.Rows(RC).DefaultCellStyle.BackColor = Color.YellowGreen
                End If
                If DataGridView3.Rows(RC).Cells(0).Value = "Est...." Then
                    DataGridView3.Rows(RC).DefaultCellStyle.BackColor = Color.YellowGreen
                End If
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Focus goes to the product grid so typing starts a search at once.
        Me.DataGridView1.Select()
    End Sub

    ''' <summary>
    ''' Builds the search text in lblsearch key by key and requeries the product master with it as a
    ''' prefix.
    ''' </summary>
    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        Try
            likeproduct = 1
            ' Control characters other than backspace (code 8) are ignored and leave the search
            ' text unchanged.
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then

            Else
                If Asc(e.KeyChar) = 8 Then
                    If Not lblsearch.Text = "" Then
                        ' Backspace removes the last character. On empty text it does nothing, so
                        ' no Remove call with a negative index is made.
                        lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
                    End If
                Else
                    lblsearch.Text = lblsearch.Text & e.KeyChar
                End If
                ' Searching happens only while suggest.sign is 0. Otherwise the text is still
                ' updated but the grid is not requeried.
                If suggest.sign = 0 Then
                    If DataGridView1.Rows.Count > 0 Then
                        curcell = DataGridView1.CurrentCell.ColumnIndex
                    End If
                    If likeproduct = 0 Then
                        Dim DS As New DataSet
                        Dim SQL As String = "SELECT p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                        Dim DB As New OleDb.OleDbDataAdapter(SQL, connection.cnt)
                        ' A "%" is appended to make a prefix match. For example, typing "p" then
                        ' "a" sends "pa%", which matches names starting with "pa".
                        DB.SelectCommand.Parameters.AddWithValue("@productname", lblsearch.Text & "%")
                        Dim cb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(DB)
                        DB.Fill(DS, "stockentrywho")
                        DataGridView1.Columns(0).Width = 500
                        If DataGridView1.Rows.Count > 0 Then
                            DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                        End If
                    Else
                        Dim DS As New DataSet
                        ' The pack column joins pack1 and pack2 with "*". Pack values 10 and 2
                        ' would show as "10*2".
                        Dim SQL As String = "SELECT  p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                        Dim DB As New OleDb.OleDbDataAdapter(SQL, connection.cnt)
                        DB.SelectCommand.Parameters.AddWithValue("@productname", lblsearch.Text & "%")
                        Dim cb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(DB)
                        DB.Fill(DS, "stockentrywho")
                        ' Binding replaces the grid's rows with the result. The first cell is then
                        ' made current so Enter picks the top match.
                        DataGridView1.DataSource = DS.Tables(0)
                        DataGridView1.Columns(0).Width = 500
                        If DataGridView1.Rows.Count > 0 Then
                            DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                        End If

                    End If

                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the click highlighting after each key is released, so arrow-key moves update the row
    ''' colors.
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
        Next i
    End Sub
    ''' <summary>
    ''' Fallback for the Enter path when the product was never bought from this account. It lists
    ''' every stock batch of the product, joined to the product master for the sale tax.
    ''' </summary>
    Sub productbatchdetailsunreg()

        debitnoteentry.txtproductname.Text = DataGridView1.CurrentRow.Cells(0).Value
        connection.cmd = New OleDbCommand("select st.totalstock,st.totalstock,st.batchno,st.mrprate,st.salerate,0,st.disper,st.expirydate,p.saletax,0,0 from stockentry st,productname p where st.productname=p.productname and st.productname=?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@productname", debitnoteentry.txtproductname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Dim found = 0
        While connection.reader.Read
            found = 1
            Dim check As Integer = 0
            Dim bb As Decimal = connection.reader(0)
            For i As Integer = 0 To debitnoteentry.DataGridView1debitnoteitemdetail.Rows.Count - 1
                ' A debit note line matches a stock row when its column 1 equals the batch number
                ' and its column 0 equals the product name.
                If debitnoteentry.DataGridView1debitnoteitemdetail.Rows(i).Cells(1).Value = connection.reader(2) And debitnoteentry.DataGridView1debitnoteitemdetail.Rows(i).Cells(0).Value = debitnoteentry.txtproductname.Text Then
                    ' Quantities already on the debit note are taken out of the batch's total
                    ' stock. For example, a stock of 50 with lines of 10 and 5 for that batch
                    ' leaves 35. Val makes an empty cell count as 0.
                    bb = bb - Val(debitnoteentry.DataGridView1debitnoteitemdetail.Rows(i).Cells(11).Value)
                    check = 1
                End If
            Next
            If check = 0 Then
                ' Each row starts with 0 and ends with the available quantity: the raw total stock
                ' when no line matched, or the reduced figure when one did. This gives 10 values,
                ' against the 12 the purchase queries add.
                debitnoteentry.DataGridView1ALLNOBATCH.Rows.Add(0, connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(0))
            Else
                debitnoteentry.DataGridView1ALLNOBATCH.Rows.Add(0, connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), bb)
            End If
        End While
        connection.reader.Close()
        ' Shows and focuses the batch grid when it has rows. Otherwise it opens the manual batch
        ' entry group box, the same as the caller's empty-grid branch.
        If debitnoteentry.DataGridView1ALLNOBATCH.Rows.Count > 0 Then
            debitnoteentry.DataGridView1ALLNOBATCH.Show()
            debitnoteentry.DataGridView1ALLNOBATCH.Select()
        Else
            debitnoteentry.GroupBox5.Show()
            debitnoteentry.txtbatchnomiddile.Select()
        End If

    End Sub

End Class
