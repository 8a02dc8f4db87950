' Shows a product picker grid that filters as the user types, fills in each listed product's stock
' total, and hands the chosen product name back to the form that opened it. Keystrokes on the grid
' build a search string in lblsearch. When column 0 is current, the productname table is queried
' by that prefix and bound to the grid, then column 1 of every row is filled from stockentry.
' Enter writes the current row's first cell into a text box on a report form chosen by
' lblopentype, while Escape re-enables two other forms and closes.
Imports System
Imports System.Linq
Imports System.Data.OleDb
Public Class inventoryproductlistbatchwise
    Dim likeproduct As Decimal
    Dim curcell As Integer

    Dim counter As Integer
    Dim CompanyName As String
    Dim groupname As String
    ''' <summary>
    ''' A row counts as selected when any of its first three cells is selected; it is painted gray
    ''' with white text and every other row is reset to white with black, so only the picked row
    ''' stands out.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        'On mouse down make it as selected
        For s = 0 To DataGridView1.Rows.Count - 1
            If (DataGridView1.Rows(s).Cells(0).Selected = True Or DataGridView1.Rows(s).Cells(1).Selected = True Or DataGridView1.Rows(s).Cells(2).Selected = True) Then

                DataGridView1.Rows(s).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(s).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(s).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(s).DefaultCellStyle.ForeColor = Color.Black
            End If

        Next
    End Sub
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
    End Sub
    ''' <summary>
    ''' Escape re-enables creditnoteentry and paymentreceipt and puts focus in creditnoteentry's
    ''' name box before closing. Enter first requires at least one row, so that CurrentRow has a
    ''' value to read.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If (e.KeyCode = Keys.Escape) Then
            creditnoteentry.Enabled = True

            paymentreceipt.Enabled = True
            creditnoteentry.txtname.Select()
            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            If (DataGridView1.Rows.Count = 0) Then
                MsgBox("<-- Please Add Product Name --->")
            Else
                ' If lblopentype holds neither "PURORDER" nor "BATCHSTOCK", Enter does nothing and
                ' the form stays open.
                If lblopentype.Text = "PURORDER" Then

                    purchaseorderreportitemwise.txtitemname.Text = DataGridView1.CurrentRow.Cells(0).Value

                    purchaseorderreportitemwise.txtitemname.Select()
                    Me.Close()

                End If
                If lblopentype.Text = "BATCHSTOCK" Then

                    stockreportbatchwise.TextBox1.Text = DataGridView1.CurrentRow.Cells(0).Value

                    stockreportbatchwise.TextBox1.Select()
                    Me.Close()

                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Focusing the grid on load lets typed keys reach its KeyPress handler and start the search at
    ''' once.
    ''' </summary>
    Private Sub inventoryaccountlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.Select()
    End Sub
    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        Try
            Dim slno As Integer
            Dim rowscount As Integer
            likeproduct = 1

            ' Control characters other than backspace (Asc 8) leave the search text unchanged, but
            ' the stock totals below are still recomputed.
            If (Char.IsControl(e.KeyChar) And Asc(e.KeyChar) <> 8) Then

            Else

                ' Backspace drops the last character and is ignored on an empty label. Example:
                ' "PAR" plus backspace gives "PA", then typing "C" gives "PAC".
                If Asc(e.KeyChar) = 8 Then
                    If Not (lblsearch.Text = "") Then
                        lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)

                    End If
                Else
                    lblsearch.Text = lblsearch.Text + e.KeyChar

                End If


                If (suggest.sign = 0) Then
                    If DataGridView1.Rows.Count > 0 Then
                        curcell = DataGridView1.CurrentCell.ColumnIndex
                    End If


                    ' Requerying happens only when column 0 is current. With an empty grid,
                    ' curcell keeps its previous value, which starts at 0.
                    If curcell = 0 Then

                        If likeproduct = 0 Then
                            Dim ds1 As New DataSet
                            Dim sql4 As String = "SELECT p.productname,0,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                            Dim da4 As New OleDbDataAdapter(sql4, connection.cnt)
                            da4.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            Dim Cb1 As New OleDbCommandBuilder(da4)
                            da4.Fill(ds1, "stockentry")
                            DataGridView1.Columns(0).Width = 450

                            If DataGridView1.Rows.Count > 0 Then
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                            End If
                        Else
                            Dim ds As New DataSet
                            Dim sql As String

                            ' The query returns productname, a literal 0 that the stock loop later
                            ' overwrites, unitname, companyname, pack as pack1*pack2 (for example
                            ' 10*2), and serialno. The parameter is the search text plus %, so
                            ' this is a prefix match: "PA" finds "PARACETAMOL" but not "SPAN".
                            sql = "SELECT  p.productname,0,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"

                            Dim da As New OleDbDataAdapter(sql, connection.cnt)
                            da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            Dim Cb As New OleDbCommandBuilder(da)

                            da.Fill(ds, "stockentry")


                            ' Binding replaces the grid's rows with the new result. Making the
                            ' first cell current lets Enter pick the top match.
                            DataGridView1.DataSource = ds.Tables(0)
                            DataGridView1.Columns(0).Width = 450

                            If DataGridView1.Rows.Count > 0 Then
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                            End If
                        End If
                    End If
                End If
            End If

            ' Each row runs its own SUM of totalstock over the stockentry rows with the same
            ' productname and writes it into column 1. The shared command and reader are reused
            ' for every row, so the Finally block closes the reader before the next ExecuteReader.
            For slno = 0 To DataGridView1.Rows.Count - 1

                connection.cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(slno).Cells(0).Value))
                connection.reader = connection.cmd.ExecuteReader()
                Try

                While connection.reader.Read

                    DataGridView1.Rows(slno).Cells(1).Value = connection.reader.Item(0)

                End While
                Finally
                connection.reader.Close()
                End Try


            Next


        Catch ex As Exception
            ' Any failure in the query or the grid update stops the remaining rows and is only
            ' shown in a message box.
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Repeats the click highlighting so that moving with arrow keys repaints the selected row.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        For s = 0 To DataGridView1.Rows.Count - 1
            If (DataGridView1.Rows(s).Cells(0).Selected = True Or DataGridView1.Rows(s).Cells(1).Selected = True Or DataGridView1.Rows(s).Cells(2).Selected = True) Then

                DataGridView1.Rows(s).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(s).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(s).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(s).DefaultCellStyle.ForeColor = Color.Black
            End If

        Next
    End Sub

End Class
