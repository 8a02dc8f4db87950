' Fills the item-list grid from the productname table by matching the search box text as a prefix
' of rack number, composition name or company name, then adds each listed product's summed stock
' from stockentry. The three search methods run the same pipeline: clear the grid, add one row per
' matching product with a zero stock placeholder, then run one sum query per row and colour the
' result. Each method uses the form-level cmd and reader with the open connection cnt, and closes
' each reader before the next command runs. When the grid selection changes, the chosen product's
' stock is summed again and can be split into full packs and a loose remainder.
Imports tortanix.connection
Partial Public Class stockreportretail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists products whose rackno starts with the search text and shows their stock. The
    ''' likeproduct field picks the colouring: when it is 0, only the stock cell is tinted, and only
    ''' when cmbcolourstock reads "Y"; otherwise every row gets a white background with red or black
    ''' text.
    ''' </summary>
    Sub racksearch()
        If likeproduct = 0 Then
            DataGridView1itemlist.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select distinct serialno,productname,companyname,pack1,unitname from productname where rackno like ? order by productname asc", cnt)
            ' OleDb parameters are positional, so the name is ignored and only the order of the ?
            ' markers counts. Appending "%" makes this a prefix match, so an empty search box
            ' lists every product with a non-null rackno.
            cmd.Parameters.AddWithValue("@rackno", txtprosuctnamesearch.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' The sixth value 0 fills the stock column until the loop below replaces it, so
                ' the grid must have at least six columns in this order.
                DataGridView1itemlist.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), 0)
            End While
            reader.Close()

            Dim i As Integer
            ' Runs one sum query per listed row and matches on product name from column 1, not on
            ' serialno, so all stockentry rows with that name are counted together.
            For i = 0 To DataGridView1itemlist.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select sum(totalstock) from stockentry where productname =?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemlist.Rows(i).Cells(1).Value))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    ' SUM returns NULL when the product has no stockentry rows, so the cell shows
                    ' 0 instead of an empty value.
                    If IsDBNull(reader(0)) = True Then
                        DataGridView1itemlist.Rows(i).Cells(5).Value = 0
                    Else
                        DataGridView1itemlist.Rows(i).Cells(5).Value = reader(0)
                    End If
                End While
                reader.Close()

                If cmbcolourstock.Text = "Y" Then
                    ' Val reads the cell as text and returns 0 when it does not start with a
                    ' number, so such a value is tinted like zero stock.
                    If Val(DataGridView1itemlist.Rows(i).Cells(5).Value) <> 0 Then
                        DataGridView1itemlist.Rows(i).Cells(5).Style.BackColor = Color.PaleGreen
                    Else
                        DataGridView1itemlist.Rows(i).Cells(5).Style.BackColor = Color.Red
                    End If
                End If
            Next

        Else
            DataGridView1itemlist.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select distinct serialno,productname,companyname,pack1,unitname from productname where rackno like ? order by productname asc", cnt)
            cmd.Parameters.AddWithValue("@rackno", txtprosuctnamesearch.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1itemlist.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), 0)
            End While
            reader.Close()
            Dim i As Integer
            For i = 0 To DataGridView1itemlist.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select sum(totalstock) from stockentry where productname =?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemlist.Rows(i).Cells(1).Value))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) = True Then
                        DataGridView1itemlist.Rows(i).Cells(5).Value = 0
                    Else
                        DataGridView1itemlist.Rows(i).Cells(5).Value = reader(0)
                    End If
                End While
                reader.Close()
                ' Here the colouring ignores cmbcolourstock: a zero total gives red text and any
                ' other total gives black text, on a white background. A negative total such as -3
                ' counts as nonzero and shows in black.
                If Val(DataGridView1itemlist.Rows(i).Cells(5).Value) = 0 Then
                    DataGridView1itemlist.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1itemlist.Rows(i).DefaultCellStyle.ForeColor = Color.Red
                Else
                    DataGridView1itemlist.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1itemlist.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next


        End If


    End Sub
    ''' <summary>
    ''' Works the same way as racksearch but matches the search text as a prefix of compositionname,
    ''' with the same two colouring modes chosen by likeproduct.
    ''' </summary>
    Sub compsearch()
        If likeproduct = 0 Then
            DataGridView1itemlist.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select distinct serialno,productname,companyname,pack1,unitname from productname where compositionname like ? order by productname asc", cnt)
            ' The search text is passed as a parameter, so quotes in it do not change the SQL; a
            ' "%" or "_" typed by the user still acts as a LIKE wildcard.
            cmd.Parameters.AddWithValue("@compositionname", txtprosuctnamesearch.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1itemlist.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), 0)
            End While
            reader.Close()
            Dim i As Integer
            For i = 0 To DataGridView1itemlist.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select sum(totalstock) from stockentry where productname =?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemlist.Rows(i).Cells(1).Value))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) = True Then
                        DataGridView1itemlist.Rows(i).Cells(5).Value = 0
                    Else
                        DataGridView1itemlist.Rows(i).Cells(5).Value = reader(0)
                    End If
                End While
                reader.Close()

                If cmbcolourstock.Text = "Y" Then
                    If Val(DataGridView1itemlist.Rows(i).Cells(5).Value) <> 0 Then
                        DataGridView1itemlist.Rows(i).Cells(5).Style.BackColor = Color.PaleGreen
                    Else
                        DataGridView1itemlist.Rows(i).Cells(5).Style.BackColor = Color.Red
                    End If
                End If
            Next

        Else
            DataGridView1itemlist.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select distinct serialno,productname,companyname,pack1,unitname from productname where compositionname like ? order by productname asc", cnt)
            cmd.Parameters.AddWithValue("@compositionname", txtprosuctnamesearch.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1itemlist.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), 0)
            End While
            reader.Close()
            Dim i As Integer
            For i = 0 To DataGridView1itemlist.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select sum(totalstock) from stockentry where productname =?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemlist.Rows(i).Cells(1).Value))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) = True Then
                        DataGridView1itemlist.Rows(i).Cells(5).Value = 0
                    Else
                        DataGridView1itemlist.Rows(i).Cells(5).Value = reader(0)
                    End If
                End While
                reader.Close()
                ' As in racksearch, this branch colours whole rows by zero or nonzero stock
                ' whatever cmbcolourstock reads.
                If Val(DataGridView1itemlist.Rows(i).Cells(5).Value) = 0 Then
                    DataGridView1itemlist.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1itemlist.Rows(i).DefaultCellStyle.ForeColor = Color.Red
                Else
                    DataGridView1itemlist.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1itemlist.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next


        End If
    End Sub
    ''' <summary>
    ''' Works the same way as the other searches but matches on companyname. In both likeproduct
    ''' modes, colouring here applies only when cmbcolourstock reads "Y".
    ''' </summary>
    Sub companynamesearch()
        If likeproduct = 0 Then
            DataGridView1itemlist.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select distinct serialno,productname,companyname,pack1,unitname from productname where companyname like ? order by productname asc", cnt)
            cmd.Parameters.AddWithValue("@companyname", txtprosuctnamesearch.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1itemlist.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), 0)
            End While
            reader.Close()
            Dim i As Integer
            For i = 0 To DataGridView1itemlist.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select sum(totalstock) from stockentry where productname =?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemlist.Rows(i).Cells(1).Value))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) = True Then
                        DataGridView1itemlist.Rows(i).Cells(5).Value = 0
                    Else
                        DataGridView1itemlist.Rows(i).Cells(5).Value = reader(0)
                    End If
                End While
                reader.Close()

                If cmbcolourstock.Text = "Y" Then
                    If Val(DataGridView1itemlist.Rows(i).Cells(5).Value) <> 0 Then
                        DataGridView1itemlist.Rows(i).Cells(5).Style.BackColor = Color.PaleGreen
                    Else
                        DataGridView1itemlist.Rows(i).Cells(5).Style.BackColor = Color.Red
                    End If
                End If
            Next


        Else
            DataGridView1itemlist.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select distinct serialno,productname,companyname,pack1,unitname from productname where companyname like ? order by productname asc", cnt)
            cmd.Parameters.AddWithValue("@companyname", txtprosuctnamesearch.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1itemlist.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), 0)
            End While
            reader.Close()
            Dim i As Integer
            For i = 0 To DataGridView1itemlist.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select sum(totalstock) from stockentry where productname =?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemlist.Rows(i).Cells(1).Value))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) = True Then
                        DataGridView1itemlist.Rows(i).Cells(5).Value = 0
                    Else
                        DataGridView1itemlist.Rows(i).Cells(5).Value = reader(0)
                    End If
                End While
                reader.Close()

                ' Unlike racksearch and compsearch, the whole-row colouring in this branch also
                ' depends on cmbcolourstock, so with any other value the rows keep their current
                ' style.
                If cmbcolourstock.Text = "Y" Then
                    If Val(DataGridView1itemlist.Rows(i).Cells(5).Value) = 0 Then
                        DataGridView1itemlist.Rows(i).DefaultCellStyle.BackColor = Color.White
                        DataGridView1itemlist.Rows(i).DefaultCellStyle.ForeColor = Color.Red
                    Else
                        DataGridView1itemlist.Rows(i).DefaultCellStyle.BackColor = Color.White
                        DataGridView1itemlist.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                    End If
                End If
            Next


        End If

    End Sub






    Private Sub txtprosuctnamesearch_TextChanged(sender As Object, e As EventArgs) Handles txtprosuctnamesearch.TextChanged

    End Sub

    Private Sub Button8_KeyDown(sender As Object, e As KeyEventArgs) Handles Button8.KeyDown

    End Sub

    ''' <summary>
    ''' Update Product opens the product editor in update mode on the chosen item, as F4 on the item
    ''' list does.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Passes the item grid as the sender together with a new F4 KeyEventArgs, so the grid's
        ' key handler runs its F4 logic without a real key press.
        DataGridView1_KeyDown(DataGridView1itemlist, New KeyEventArgs(Keys.F4))
    End Sub
    ''' <summary>
    ''' Runs only while chkqtyloose is checked. It first sums the current product's stock into
    ''' lblqtydata, then uses that total and the product's pack2 value to show full packs and the
    ''' loose remainder in lblqtyloose.
    ''' </summary>
    Private Sub DataGridView1itemlist_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1itemlist.SelectionChanged
        ' This local reader hides the form-level reader inside this handler, so the Finally block
        ' below can close whatever this handler opened.
        Dim reader As OleDb.OleDbDataReader = Nothing
        If chkqtyloose.Checked = True Then

            If DataGridView1itemlist.Rows.Count > 0 Then
                ' Resets the total before adding to it, so a stale value from the last selected
                ' product is not carried into the sum.
                lblqtydata.Text = 0
                cmd = New OleDb.OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
                ' CurrentRow is read only after the row count check, so an empty grid skips the
                ' stock sum.
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemlist.CurrentRow.Cells(1).Value))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) = True Then
                        lblqtydata.Text = Val(lblqtydata.Text) + 0
                    Else
                        ' Adds the summed total to the label text through Val; with a single
                        ' aggregate row, the label ends up equal to the product's total stock.
                        lblqtydata.Text = Val(lblqtydata.Text) + reader(0)
                    End If
                End While
                reader.Close()
            End If

            Try
                Dim ch As String = ""
                ' The first column is the constant 1, so for each matching productname row the
                ' loose split in the final branch runs, and pack2 is read as the pack size.
                cmd = New OleDb.OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemlist.CurrentRow.Cells(1).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    ' Stores pack2 in a label, and the loop below reads it back through Val as the
                    ' pack size.
                    lblconvpack.Text = reader(1)
                    If IsDBNull(reader(0)) = True Then
                        If lblqtyloose.Text = "" Then
                            lblqtyloose.Text = ""
                        Else
                            lblqtyloose.Text = 0
                        End If

                    ElseIf reader(0) = 0 Then
                        If lblqtyloose.Text = "" Then
                            lblqtyloose.Text = ""
                        Else
                            lblqtyloose.Text = 0
                        End If
                    Else
                        Dim str As String = ""
                        Dim looseptr As Integer = 0
                        Dim looseptr2 As Integer = 0
                        ' Counts units one at a time, and each time the in-pack counter reaches
                        ' the pack size it adds one full pack and starts again. Example: a total
                        ' of 25 with pack size 12 gives 2 packs and 1 loose, shown as "2 - 1". A
                        ' total of 0 or less skips the loop and gives "0 - 0". If the pack size is
                        ' 0, the counter never matches it, so 25 shows as "0 - 25".
                        For loose As Double = 0 To Val(lblqtydata.Text) - 1
                            looseptr2 = looseptr2 + 1
                            If looseptr2 = Val(lblconvpack.Text) Then looseptr = looseptr + 1 : looseptr2 = 0
                        Next
                        str = looseptr & " - " & looseptr2
                        lblqtyloose.Text = str
                    End If
                End While
                reader.Close()
            Catch ex As Exception
                ' Any database or conversion error is shown in a message box instead of escaping
                ' the event handler, and the label values set so far stay as they were.
                MsgBox(ex.Message)
            Finally
                ' Closes the reader if an exception left it open, so the shared connection can run
                ' the next command.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try

        End If
    End Sub

End Class
