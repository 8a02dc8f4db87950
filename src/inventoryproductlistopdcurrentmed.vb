' Implements a product lookup grid for the OPD screen. Typing into the grid builds a prefix search
' that refills it from the productname table, and Enter hands the chosen name back to the opd
' form. Row highlighting is repainted after every click and key release. F3 and F5 open the
' productnameentry form, with F5 also filling it from the selected product's record.
' productbatchdetails loads a product's in-stock batches into saleentry's batch grid and then
' calls casesprintbatch, which relies on the stock total already being in column index 9 to
' rewrite each batch's first cell as packs and loose units.
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Printing

Public Class inventoryproductlistopdcurrentmed
    Dim likeproduct As Decimal
    ''' <summary>
    ''' Column index of the current cell, used to decide whether a keystroke searches; it keeps its
    ''' previous value when the grid is empty, and starts at 0 so the first keystroke searches.
    ''' </summary>
    Dim curcell As Integer
    Dim counter As Integer
    Dim CompanyName As String
    Dim groupname As String
    ''' <summary>
    ''' A row is painted gray on white when any of its first six cells is selected, and every other
    ''' row is reset to black on white, so only the selected row stands out.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        For r As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(r).Cells(0).Selected Or DataGridView1.Rows(r).Cells(1).Selected Or DataGridView1.Rows(r).Cells(2).Selected Or DataGridView1.Rows(r).Cells(3).Selected Or DataGridView1.Rows(r).Cells(4).Selected Or DataGridView1.Rows(r).Cells(5).Selected Then
                DataGridView1.Rows(r).DefaultCellStyle.BackColor = System.Drawing.Color.Gray
                DataGridView1.Rows(r).DefaultCellStyle.ForeColor = System.Drawing.Color.White

            Else
                DataGridView1.Rows(r).DefaultCellStyle.BackColor = System.Drawing.Color.White
                DataGridView1.Rows(r).DefaultCellStyle.ForeColor = System.Drawing.Color.Black

            End If
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Escape and the Enter paths that return leave before opd.cmbmedicine is recolored; every
    ''' other key resets that background to white.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        ' Re-enables opd before closing, because the opd form is expected to be disabled while
        ' this list is open.
        If e.KeyCode = Keys.Escape Then
            opd.Enabled = True
            opd.cmbmedicine.Select()
            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            ' With no rows there is nothing to pick, so the key is reported and ignored.
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("< --- Please Add Product Name --->")
                Return
            ElseIf opd.chkcurrentmedi.Checked = True Then
                opd.cmbdiagnosisname.Text = DataGridView1.CurrentRow.Cells(0).Value
                opd.cmbdiagnosisname.Select()
                Me.Hide()
                Return
            End If
        End If
        opd.cmbmedicine.BackColor = Color.White
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()
        End If
        ' F5 opens the entry form in edit mode, with two buttons shown and Button7 hidden, and
        ' fills its fields from the productname row whose name matches the selected grid row.
        If e.KeyCode = Keys.F5 Then
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()
            Try
                productnameentry.Button1.Show()
                productnameentry.Button3.Show()
                productnameentry.Button7.Hide()
                Dim ds As DataSet
                Dim da As OleDb.OleDbDataAdapter
                Dim cmd As OleDb.OleDbCommandBuilder
                Dim sql As String
                ds = New DataSet
                ' If no row matches, Rows(0) throws and the Catch shows the message, leaving the
                ' entry form open with whatever it held.
                sql = "select * from productname where productname=?"
                da = New OleDb.OleDbDataAdapter(sql, connection.cnt)
                da.SelectCommand.Parameters.AddWithValue("@productname", DataGridView1.CurrentRow.Cells(0).Value)
                cmd = New OleDb.OleDbCommandBuilder(da)
                da.Fill(ds, "productname")
                ' ItemArray positions follow the productname table's column order; position 3 is
                ' not copied into any field.
                productnameentry.txtserialno.Text = ds.Tables(0).Rows(0).ItemArray(0)
                productnameentry.cmbgroup.Text = ds.Tables(0).Rows(0).ItemArray(1)
                productnameentry.cmbproductname.Text = ds.Tables(0).Rows(0).ItemArray(2)
                productnameentry.txtmfg.Text = ds.Tables(0).Rows(0).ItemArray(4)
                productnameentry.cmbunit.Text = ds.Tables(0).Rows(0).ItemArray(5)
                productnameentry.txtpack1.Text = ds.Tables(0).Rows(0).ItemArray(6)
                productnameentry.txtpack2loose.Text = ds.Tables(0).Rows(0).ItemArray(7)
                productnameentry.txthsncode.Text = ds.Tables(0).Rows(0).ItemArray(8)
                productnameentry.cmbpurtax.Text = ds.Tables(0).Rows(0).ItemArray(9)
                productnameentry.cmbsaletax.Text = ds.Tables(0).Rows(0).ItemArray(10)
                productnameentry.cmbmedicine.Text = ds.Tables(0).Rows(0).ItemArray(11)
                productnameentry.cmbdays.Text = ds.Tables(0).Rows(0).ItemArray(12)
                productnameentry.cmbtime.Text = ds.Tables(0).Rows(0).ItemArray(13)
                productnameentry.cnbdose.Text = ds.Tables(0).Rows(0).ItemArray(14)

            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
        End If
    End Sub
    Public Sub productbatchdetails()
        ' The condition compares the selected row's second cell with the string "0". When it is
        ' met, batches are listed; otherwise focus goes straight to saleentry's batch number box.
        If DataGridView1.CurrentRow.Cells(1).Value > "0" Then
            saleentry.DataGridView1ALLNOBATCH.Rows.Clear()
            ' Only batches with positive stock are listed. The product name comes from
            ' saleentry.txtproductname, not from this grid.
            cmd = New OleDb.OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,st.purrate,st.scheme,st.disper,st.expirydate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock>0", cnt)
            cmd.Parameters.AddWithValue("@productname", saleentry.txtproductname.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' Cell 0 is seeded with 0 and totalstock is placed last, at index 9;
                ' casesprintbatch later overwrites cell 0 using that total.
                saleentry.DataGridView1ALLNOBATCH.Rows.Add(0, reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(0))
            End While
            reader.Close()
            saleentry.DataGridView1ALLNOBATCH.Show()
            saleentry.DataGridView1ALLNOBATCH.Select()
            casesprintbatch()
        Else
            saleentry.Enabled = True
            saleentry.DataGridView1ALLNOBATCH.Hide()
            saleentry.txtbatchno.Select()
        End If
    End Sub
    ''' <summary>
    ''' For each batch row, casesprintbatch reads the product's pack2 size and writes "packs -
    ''' loose" into cell 0. If pack2 is null or 0, cell 0 gets "" when the batch number cell is
    ''' empty and 0 otherwise.
    ''' </summary>
    Public Sub casesprintbatch()
        Try
            Dim Range As String
            Dim Row As Integer, RangeStartPos As Integer
            Dim CurrentString As String
            Range = ""
            For i As Integer = 0 To saleentry.DataGridView1ALLNOBATCH.Rows.Count - 1
                ' The same lookup runs once per row, and each reader is closed before the next
                ' command, because cmd and reader are reused across iterations.
                cmd = New OleDb.OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", saleentry.txtproductname.Text)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(1)) Then
                        If saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""
                        Else
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                        End If
                    Else
                        If reader(1) = 0 Then
                            If saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then
                                saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""
                            Else
                                saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                            End If
                        Else
                            CurrentString = ""
                            Row = 0
                            RangeStartPos = 0
                            ' This loop counts through the stock one unit at a time, wrapping at
                            ' pack2. It ends with Row as the whole packs and RangeStartPos as the
                            ' remainder; for example, a stock of 25 with pack2 of 10 gives "2 -
                            ' 5".
                            For j As Double = 0 To Val((saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(9).Value)) - 1
                                RangeStartPos += 1
                                If RangeStartPos = reader(1) Then
                                    Row += 1
                                    RangeStartPos = 0
                                End If
                            Next
                            CurrentString = Row & " - " & RangeStartPos
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = CurrentString
                        End If
                    End If
                End While
                reader.Close()
            Next
        Catch ex As Exception
            ' Closes a reader left open by an exception so that later commands can run on the
            ' connection.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Focus goes to the grid so that typed characters reach its KeyPress search handler.
    ''' </summary>
    Private Sub inventoryproductlist_Load(sender As Object, e As EventArgs) Handles Me.Load
        TextBox1.Enabled = False
        DataGridView1.Select()
    End Sub

    ''' <summary>
    ''' Keystrokes build the search text in lblsearch. Backspace (code 8) removes the last
    ''' character, other control keys are ignored, and printable keys are appended.
    ''' </summary>
    Private Sub DataGridView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView1.KeyPress
        Try
            likeproduct = 1
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then
            Else
                If Asc(e.KeyChar) = 8 Then
                    ' The empty check keeps Remove from being called with index -1 when the search
                    ' text is already blank.
                    If Not lblsearch.Text = "" Then
                        lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
                    End If
                Else

                    lblsearch.Text = lblsearch.Text + e.KeyChar
                End If
                ' Searching happens only when suggest.sign is 0 and the cursor is in the first
                ' column, the product name.
                If suggest.sign = 0 Then
                    If DataGridView1.Rows.Count > 0 Then
                        curcell = Me.DataGridView1.CurrentCell.ColumnIndex
                    End If
                    If curcell = 0 Then
                        If likeproduct = 0 Then
                            Dim ds As DataSet
                            Dim da As OleDb.OleDbDataAdapter
                            Dim cmd As OleDb.OleDbCommandBuilder
                            Dim sql As String
                            ds = New DataSet
                            sql = "SELECT p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                            da = New OleDb.OleDbDataAdapter(sql, connection.cnt)
                            da.SelectCommand.Parameters.AddWithValue("@search", lblsearch.Text & "%")
                            cmd = New OleDb.OleDbCommandBuilder(da)
                            da.Fill(ds, "stockentry")
                            DataGridView1.Columns(0).Width = 500
                            If DataGridView1.Rows.Count > 0 Then
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                            End If
                        Else
                            ' Matches are rows whose name starts with the typed text, since "%" is
                            ' appended; typing "PA" queries "PA%". The pack column joins pack1 and
                            ' pack2 with "*", so 10 and 15 show as "10*15".
                            Dim ds As DataSet
                            Dim da As OleDb.OleDbDataAdapter
                            Dim cmd As OleDb.OleDbCommandBuilder
                            Dim sql As String
                            ds = New DataSet
                            sql = "SELECT  p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                            da = New OleDb.OleDbDataAdapter(sql, connection.cnt)
                            da.SelectCommand.Parameters.AddWithValue("@search", lblsearch.Text & "%")
                            cmd = New OleDb.OleDbCommandBuilder(da)
                            da.Fill(ds, "stockentry")
                            ' Rebinding replaces the grid's rows, so the first row is made current
                            ' again to keep Enter and F5 working on a valid row.
                            DataGridView1.DataSource = (ds.Tables(0))
                            DataGridView1.Columns(0).Width = 500
                            If DataGridView1.Rows.Count > 0 Then
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                            End If
                        End If
                    End If
                End If
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Repaints the highlight after arrow keys and similar keys move the selection, using the same
    ''' rule as CellClick.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyUp

        For r As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(r).Cells(0).Selected Or DataGridView1.Rows(r).Cells(1).Selected Or DataGridView1.Rows(r).Cells(2).Selected Or DataGridView1.Rows(r).Cells(3).Selected Or DataGridView1.Rows(r).Cells(4).Selected Or DataGridView1.Rows(r).Cells(5).Selected Then
                DataGridView1.Rows(r).DefaultCellStyle.BackColor = System.Drawing.Color.Gray
                DataGridView1.Rows(r).DefaultCellStyle.ForeColor = System.Drawing.Color.White

            Else
                DataGridView1.Rows(r).DefaultCellStyle.BackColor = System.Drawing.Color.White
                DataGridView1.Rows(r).DefaultCellStyle.ForeColor = System.Drawing.Color.Black

            End If
        Next
    End Sub
End Class
