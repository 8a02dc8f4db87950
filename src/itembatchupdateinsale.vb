''' <summary>
''' Lists a product's stock batches so the user can either send them back into a sale entry batch
''' grid or write edited batch details back to the stockentry table. Button3 and Button1 refill the
''' batch grid of saleentry or saleentrywho from stockentry, add the matching purchase account,
''' series and invoice date, and then close this form; Button3 also turns each batch's stock into a
''' packs-and-loose text. Button2 and Button5 write this form's own grid rows back to stockentry
''' after a Yes/No prompt, and Button4 opens a verify form with one row per batch. All database work
''' shares cmd, reader and cnt, so each reader must be closed before the next command runs on the
''' connection.
''' </summary>
Public Class itembatchupdateinsale

    ''' <summary>
    ''' Rebuilds saleentry's batch grid for the item in lblitemname in three passes over the same
    ''' rows: stock rows, then purchase details, then the pack text in column 0.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim d As Integer, d1 As Integer, d2 As Double

        saleentry.DataGridView1ALLNOBATCH.Rows.Clear()
        saleentry.txtproductname.Text = lblitemname.Text

        ' Only batches with stock above zero are listed, and the join to productname supplies
        ' saletax, so a stock row with no matching product row is not shown.
        cmd = New OleDb.OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,st.purrate,st.scheme,st.disper,st.expirydate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock>0", cnt)
        cmd.Parameters.AddWithValue("@productname", saleentry.txtproductname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            ' Column layout that the later passes and the sale form rely on: 0 pack text (starts
            ' as 0), 1 batch number, 2 to 7 rates, scheme, discount and expiry, 8 sale tax, 9
            ' total stock.
            saleentry.DataGridView1ALLNOBATCH.Rows.Add(0, reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(0))
        End While
        reader.Close()
        saleentry.DataGridView1ALLNOBATCH.Show()
        saleentry.DataGridView1ALLNOBATCH.Select()

        ' d1 is only the row index here; the pack split below reuses it as a loose-unit counter
        ' after this loop has finished.
        For d1 = 0 To saleentry.DataGridView1ALLNOBATCH.Rows.Count - 1
            cmd = New OleDb.OleDbCommand("select accountname,seriesname,invdate from purchaseentrydetail where productname=? and batchno=?", cnt)
            cmd.Parameters.AddWithValue("@productname", saleentry.txtproductname.Text)
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(saleentry.DataGridView1ALLNOBATCH.Rows(d1).Cells(1).Value))
            reader = cmd.ExecuteReader
            ' When several purchase rows match a batch, the last one read wins; when none match,
            ' cells 10 to 12 stay empty.
            While reader.Read
                saleentry.DataGridView1ALLNOBATCH.Rows(d1).Cells(10).Value = reader(0)
                saleentry.DataGridView1ALLNOBATCH.Rows(d1).Cells(11).Value = reader(1)
                saleentry.DataGridView1ALLNOBATCH.Rows(d1).Cells(12).Value = reader(2)
            End While
            reader.Close()
        Next

        Try
            Dim v As String = ""
            For i As Integer = 0 To saleentry.DataGridView1ALLNOBATCH.Rows.Count - 1

                ' The same product is queried again for every row. Both columns are pack2:
                ' reader(0) is tested for null or zero and reader(1) is used as the pack size.
                cmd = New OleDb.OleDbCommand("select pr.pack2,pr.pack2 from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", saleentry.txtproductname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' With no usable pack size the stock is not split; column 0 becomes blank for
                    ' a row with a blank batch number, otherwise 0.
                    If IsDBNull(reader(0)) = True Then
                        If saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""
                        Else
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                        End If
                    Else
                        If reader(0) = 0 Then
                            If saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then
                                saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""
                            Else
                                saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                            End If
                        Else
                            v = ""
                            d = 0
                            d1 = 0

                            ' Splits the batch stock in cell 9 into whole packs and loose units,
                            ' using pack2 as the pack size. For example, stock 25 with pack2 10
                            ' gives "2 - 5".
                            For d2 = 0 To Val(saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(9).Value) - 1
                                ' Each unit adds one loose unit, and on reaching the pack size the
                                ' loose count resets to 0 and one pack is added. Stock 0 skips the
                                ' loop and gives "0 - 0".
                                d1 = d1 + 1
                                If d1 = reader(1) Then
                                    d = d + 1
                                    d1 = 0
                                End If
                            Next
                            v = d & " - " & d1
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = v
                        End If
                    End If
                End While
                reader.Close()
            Next

            ' The form closes first, then focus goes to the sale form's batch grid so the user can
            ' pick a batch there.
            Me.Close()

            saleentry.DataGridView1ALLNOBATCH.Select()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closes a reader left open when an exception stopped the loop, so the next command on
            ' cnt can run.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes every row of this form's grid back to its stockentry batch after a Yes answer; No
    ''' writes nothing and leaves the form open.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If MsgBox("<< DO YOU WANT TO BATCH DETAILS >>", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then


            For i As Integer = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1
                ' The stock increase is built into the SQL text with Val, so a blank or
                ' non-numeric column 0 adds 0, and "5" adds 5 to totalstock, while opploose
                ' receives the raw cell value.
                cmd = New OleDb.OleDbCommand("update stockentry set opploose=?,mrprate=?,salerate=?,purrate=?,scheme=?,disper=?,expirydate=?,totalstock=totalstock+" & Val(DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value) & " where productname=? and batchno=?", cnt)
                ' OleDb binds ? placeholders by position, not by name, so these Add calls must
                ' stay in the same order as the ? marks in the SQL. A cell holding Nothing is sent
                ' as NULL.
                cmd.Parameters.AddWithValue("@opploose", If(DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value, DBNull.Value))
                cmd.Parameters.AddWithValue("@mrprate", If(DataGridView1ALLNOBATCH.Rows(i).Cells(2).Value, DBNull.Value))
                cmd.Parameters.AddWithValue("@salerate", If(DataGridView1ALLNOBATCH.Rows(i).Cells(3).Value, DBNull.Value))
                cmd.Parameters.AddWithValue("@purrate", If(DataGridView1ALLNOBATCH.Rows(i).Cells(4).Value, DBNull.Value))
                ' Scheme is sent as an empty string rather than NULL when the cell is empty.
                cmd.Parameters.AddWithValue("@scheme", Convert.ToString(DataGridView1ALLNOBATCH.Rows(i).Cells(5).Value))
                cmd.Parameters.AddWithValue("@disper", If(DataGridView1ALLNOBATCH.Rows(i).Cells(6).Value, DBNull.Value))
                cmd.Parameters.AddWithValue("@expirydate", If(DataGridView1ALLNOBATCH.Rows(i).Cells(7).Value, DBNull.Value))
                cmd.Parameters.AddWithValue("@productname", lblitemname.Text)
                cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value))
                cmd.ExecuteNonQuery()
            Next

        End If
    End Sub

    Private Sub DataGridView1ALLNOBATCH_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1ALLNOBATCH.CellClick
    End Sub

    Private Sub DataGridView1ALLNOBATCH_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1ALLNOBATCH.CellContentClick
    End Sub

    ''' <summary>
    ''' F6 moves focus to the Button2 save button and Escape to Button3; neither key clicks the
    ''' button.
    ''' </summary>
    Private Sub DataGridView1ALLNOBATCH_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1ALLNOBATCH.KeyDown
        If e.KeyCode = Keys.F6 Then
            Button2.Select()
            Exit Sub
        Else
            If e.KeyCode = Keys.Escape Then
                Button3.Select()
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Button5 and Button1 are hidden as soon as the form loads, so they cannot be clicked unless
    ''' shown again.
    ''' </summary>
    Private Sub itembatchupdateinsale_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Button5.Hide()
        Button1.Hide()

    End Sub

    ''' <summary>
    ''' Does the same first two passes as Button3 but for saleentrywho, with no pack split, so
    ''' column 0 of each row stays 0. The queries run outside the Try block.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Dim d1 As Integer
        saleentrywho.DataGridView1ALLNOBATCH.Rows.Clear()
        saleentrywho.txtproductname.Text = lblitemname.Text

        cmd = New OleDb.OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,st.purrate,st.scheme,st.disper,st.expirydate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock>0", cnt)
        cmd.Parameters.AddWithValue("@productname", saleentrywho.txtproductname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            saleentrywho.DataGridView1ALLNOBATCH.Rows.Add(0, reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(0))
        End While
        reader.Close()
        saleentrywho.DataGridView1ALLNOBATCH.Show()
        saleentrywho.DataGridView1ALLNOBATCH.Select()

        For d1 = 0 To saleentrywho.DataGridView1ALLNOBATCH.Rows.Count - 1
            cmd = New OleDb.OleDbCommand("select accountname,seriesname,invdate from purchaseentrydetail where productname=? and batchno=?", cnt)
            cmd.Parameters.AddWithValue("@productname", saleentrywho.txtproductname.Text)
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(saleentrywho.DataGridView1ALLNOBATCH.Rows(d1).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                saleentrywho.DataGridView1ALLNOBATCH.Rows(d1).Cells(10).Value = reader(0)
                saleentrywho.DataGridView1ALLNOBATCH.Rows(d1).Cells(11).Value = reader(1)
                saleentrywho.DataGridView1ALLNOBATCH.Rows(d1).Cells(12).Value = reader(2)
            End While
            reader.Close()
        Next

        Try
            Me.Close()

            saleentrywho.DataGridView1ALLNOBATCH.Select()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' Owning the verify form keeps it tied to this form; rows are added after it is shown.
        Me.AddOwnedForm(productbatchwiseverify)
        productbatchwiseverify.Show()
        productbatchwiseverify.lbppack.Text = lbppack.Text
        For i As Integer = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1
            ' Each row carries item name, batch number and a starting value of 0 in the third
            ' column.
            productbatchwiseverify.DataGridView1.Rows.Add(lblitemname.Text, DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value, 0)
        Next
    End Sub

    ''' <summary>
    ''' After a Yes answer, rewrites stock figures per batch from columns 0, 9, 10 and 11; rows
    ''' where both column 10 and column 11 are not above zero are left untouched.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        If MsgBox("<< DO YOU WANT TO BATCH DETAILS >>", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then


            For i As Integer = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1
                ' Sets oppqty to 0, totalstock to column 9 and opploose to column 0 minus column 9
                ' plus column 10. For example 20, 15 and 3 give opploose 8 and totalstock 15.
                If DataGridView1ALLNOBATCH.Rows(i).Cells(10).Value > 0 Then
                    cmd = New OleDb.OleDbCommand("update stockentry set oppqty=" & 0 & _
                    ",opploose=" & Val(Val(DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value) - Val(DataGridView1ALLNOBATCH.Rows(i).Cells(9).Value)) + Val(DataGridView1ALLNOBATCH.Rows(i).Cells(10).Value) & _
                     ",mrprate=?,salerate=?,purrate=?,scheme=?,disper=?,expirydate=?" & _
                      ",totalstock=" & Val(DataGridView1ALLNOBATCH.Rows(i).Cells(9).Value) & " where productname=? and batchno=?", cnt)
                    cmd.Parameters.AddWithValue("@mrprate", If(DataGridView1ALLNOBATCH.Rows(i).Cells(2).Value, DBNull.Value))
                    cmd.Parameters.AddWithValue("@salerate", If(DataGridView1ALLNOBATCH.Rows(i).Cells(3).Value, DBNull.Value))
                    cmd.Parameters.AddWithValue("@purrate", If(DataGridView1ALLNOBATCH.Rows(i).Cells(4).Value, DBNull.Value))
                    cmd.Parameters.AddWithValue("@scheme", Convert.ToString(DataGridView1ALLNOBATCH.Rows(i).Cells(5).Value))
                    cmd.Parameters.AddWithValue("@disper", If(DataGridView1ALLNOBATCH.Rows(i).Cells(6).Value, DBNull.Value))
                    cmd.Parameters.AddWithValue("@expirydate", If(DataGridView1ALLNOBATCH.Rows(i).Cells(7).Value, DBNull.Value))
                    cmd.Parameters.AddWithValue("@productname", lblitemname.Text)
                    cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value))
                    cmd.ExecuteNonQuery()
                End If
                ' Sets opploose to column 9 minus column 11, e.g. 15 and 4 give 11. If column 10
                ' was also above zero, this second update runs after the first and replaces its
                ' opploose.
                If DataGridView1ALLNOBATCH.Rows(i).Cells(11).Value > 0 Then
                    cmd = New OleDb.OleDbCommand("update stockentry set oppqty=" & 0 & _
                    ",opploose=" & Val(DataGridView1ALLNOBATCH.Rows(i).Cells(9).Value) - Val(DataGridView1ALLNOBATCH.Rows(i).Cells(11).Value) & _
                     ",mrprate=?,salerate=?,purrate=?,scheme=?,disper=?,expirydate=?" & _
                      ",totalstock=" & Val(DataGridView1ALLNOBATCH.Rows(i).Cells(9).Value) & " where productname=? and batchno=?", cnt)
                    cmd.Parameters.AddWithValue("@mrprate", If(DataGridView1ALLNOBATCH.Rows(i).Cells(2).Value, DBNull.Value))
                    cmd.Parameters.AddWithValue("@salerate", If(DataGridView1ALLNOBATCH.Rows(i).Cells(3).Value, DBNull.Value))
                    cmd.Parameters.AddWithValue("@purrate", If(DataGridView1ALLNOBATCH.Rows(i).Cells(4).Value, DBNull.Value))
                    cmd.Parameters.AddWithValue("@scheme", Convert.ToString(DataGridView1ALLNOBATCH.Rows(i).Cells(5).Value))
                    cmd.Parameters.AddWithValue("@disper", If(DataGridView1ALLNOBATCH.Rows(i).Cells(6).Value, DBNull.Value))
                    cmd.Parameters.AddWithValue("@expirydate", If(DataGridView1ALLNOBATCH.Rows(i).Cells(7).Value, DBNull.Value))
                    cmd.Parameters.AddWithValue("@productname", lblitemname.Text)
                    cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value))
                    cmd.ExecuteNonQuery()
                End If
            Next


        End If
        ' Runs whether the answer was Yes or No, so this button always closes the form.
        Me.Close()
    End Sub
End Class
