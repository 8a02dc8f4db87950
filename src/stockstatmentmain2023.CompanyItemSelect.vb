' Drives a company-then-item picker that feeds a stock report grid. Typing in txtcomapnyfind lists
' matching companies, Enter on a company moves it to DataGridView3selectedcom and loads its
' products, and typing in TextBox1 filters products across the chosen companies. Enter or F3 moves
' products into DataGridView3selecteditemlist, and Button6 copies them into DataGridView1, fills
' in product details and calls companywisereport. openingstockcomp then writes a per-product
' quantity into column 4. All handlers share the class-level cmd, reader and cnt, so each reader
' is closed before the next ExecuteReader on that connection.
Imports System.Data.OleDb

Partial Public Class stockstatmentmain2023
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reruns on every keystroke and rebuilds the company list. The text is wrapped in % wildcards,
    ''' so "ab" matches any company name containing "ab". The query has no DISTINCT, so a company
    ''' appears once for each matching productname row.
    ''' </summary>
    Private Sub txtcomapnyfind_TextChanged(sender As Object, e As EventArgs) Handles txtcomapnyfind.TextChanged
        Try
            DataGridView2companylist.Rows.Clear()
            ' OleDb parameters are positional: the "?" name passed to AddWithValue is not used,
            ' and values bind in the order they are added.
            cmd = New OleDbCommand("select companyname from productname where companyname like ?", cnt)
            cmd.Parameters.AddWithValue("?", "%" & Me.txtcomapnyfind.Text & "%")
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                With DataGridView2companylist.Rows
                    .Add(reader(0))
                End With
            Loop
            reader.Close()
        Catch ex As Exception
            ' On failure the shared reader may still be open, and cnt cannot run another reader
            ' while one is open, so it is closed here before the message is shown.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView3selectedcom_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3selectedcom.CellContentClick

    End Sub

    ''' <summary>
    ''' Delete removes only the highlighted company, and F4 clears the whole selected-company list.
    ''' </summary>
    Private Sub DataGridView3selectedcom_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView3selectedcom.KeyDown
        If e.KeyCode = Keys.Delete AndAlso DataGridView3selectedcom.CurrentRow IsNot Nothing Then
            DataGridView3selectedcom.Rows.Remove(DataGridView3selectedcom.CurrentRow)
        End If

        If e.KeyCode = Keys.F4 Then
            DataGridView3selectedcom.Rows.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Keyboard hub for the item search box. Down moves focus into the item results so arrow keys
    ''' and Enter work there.
    ''' </summary>
    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Down Then
            DataGridView2itemlist.Select()
        End If



        ' Enter always shows GroupBox7. When the search box is empty and items are already chosen,
        ' it stops there. Otherwise it appends the highlighted result to the selected items
        ' without checking for duplicates.
        If e.KeyCode = Keys.Enter Then
            GroupBox7.Show()
            If TextBox1.Text = "" And DataGridView3selecteditemlist.Rows.Count > 0 Then
                GroupBox7.Show()
                Exit Sub
            End If
            If DataGridView2itemlist.CurrentRow Is Nothing Then Exit Sub
            With DataGridView3selecteditemlist.Rows
                .Add(DataGridView2itemlist.CurrentRow.Cells(0).Value)
            End With
        End If
        ' F3 replaces the selection with every product currently listed, then empties the results
        ' grid. For example, five results become exactly five selected items, and the results grid
        ' is left blank.
        If e.KeyCode = Keys.F3 Then
            If DataGridView2itemlist.Rows.Count = 0 Then
                MsgBox("Please Search Item ")
            Else
                DataGridView3selecteditemlist.Rows.Clear()
                GroupBox5.Show()
                For i = 0 To DataGridView2itemlist.Rows.Count - 1
                    With DataGridView3selecteditemlist.Rows
                        .Add(DataGridView2itemlist.Rows(i).Cells(0).Value)
                    End With
                Next
                GroupBox7.Show()
                DataGridView2itemlist.Rows.Clear()
            End If

        End If


    End Sub

    ''' <summary>
    ''' Runs one query per selected company and appends each result set, so the list is the union
    ''' across companies in selection order. For example, with companies A and B and the text "cap",
    ''' A's matching products come first, then B's. With no company selected, the list stays empty.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Try
            DataGridView2itemlist.Rows.Clear()
            For i = 0 To DataGridView3selectedcom.Rows.Count - 1
                cmd = New OleDbCommand("select productname from productname where productname like ? and companyname=?", cnt)
                cmd.Parameters.AddWithValue("?", "%" & Me.TextBox1.Text & "%")
                ' Convert.ToString turns an empty (Nothing) cell into an empty string, so the
                ' query still runs and simply matches no company.
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3selectedcom.Rows(i).Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    With DataGridView2itemlist.Rows
                        .Add(reader(0))
                    End With
                Loop
                reader.Close()
            Next
        Catch ex As Exception
            ' The loop reuses the shared reader for each company, so one left open by a failed
            ' iteration is closed here.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView3selecteditemlist_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3selecteditemlist.CellContentClick

    End Sub

    ''' <summary>
    ''' Uses the same key rules as the company selection: Delete removes the current item, and F4
    ''' clears every selected item.
    ''' </summary>
    Private Sub DataGridView3selecteditemlist_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView3selecteditemlist.KeyDown
        If e.KeyCode = Keys.Delete AndAlso DataGridView3selecteditemlist.CurrentRow IsNot Nothing Then
            DataGridView3selecteditemlist.Rows.Remove(DataGridView3selecteditemlist.CurrentRow)
        End If

        If e.KeyCode = Keys.F4 Then
            DataGridView3selecteditemlist.Rows.Clear()
        End If
    End Sub

    Private Sub DataGridView2companylist_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2companylist.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter adds the highlighted company to the selection and appends all of its products to the
    ''' item results without clearing them first. Pressing Enter twice on one company therefore
    ''' lists its products twice.
    ''' </summary>
    Private Sub DataGridView2companylist_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView2companylist.KeyDown

        If e.KeyCode = Keys.Enter Then
            GroupBox5.Show()
            If DataGridView2companylist.CurrentRow Is Nothing Then Exit Sub
            With DataGridView3selectedcom.Rows
                .Add(DataGridView2companylist.CurrentRow.Cells(0).Value)
            End With


            cmd = New OleDbCommand("select productname from productname where companyname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView2companylist.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                With DataGridView2itemlist.Rows
                    .Add(reader(0))
                End With
            Loop
            reader.Close()

        End If
    End Sub

    Private Sub DataGridView2itemlist_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2itemlist.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter adds the highlighted product to the selection, and the same product can be added more
    ''' than once.
    ''' </summary>
    Private Sub DataGridView2itemlist_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView2itemlist.KeyDown
        If e.KeyCode = Keys.Enter AndAlso DataGridView2itemlist.CurrentRow IsNot Nothing Then
            With DataGridView3selecteditemlist.Rows
                .Add(DataGridView2itemlist.CurrentRow.Cells(0).Value)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Works in two passes. First it adds one DataGridView1 row per selected item, with a
    ''' placeholder 0 in column 0 and the product name in column 1. Then it looks each name up and
    ''' overwrites the row's twelve cells.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            DataGridView1.Rows.Clear()

            For j = 0 To DataGridView3selecteditemlist.Rows.Count - 1
                With DataGridView1.Rows
                    .Add(0, DataGridView3selecteditemlist.Rows(j).Cells(0).Value)
                End With
            Next
            For i = 0 To DataGridView1.Rows.Count - 1
                ' The eight literal 0 columns reset cells 4 to 11 to zero for the report to fill
                ' later. If several productname rows share a name, the last one read wins. If none
                ' match, the row keeps its placeholder 0 and name, and cells 2 to 11 stay empty.
                cmd = New OleDbCommand("SELECT serialno,productname,unitname,companyname,0,0,0,0,0,0,0,0 FROM productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells(1).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    DataGridView1.Rows(i).Cells(0).Value = reader(0)
                    DataGridView1.Rows(i).Cells(1).Value = reader(1)
                    DataGridView1.Rows(i).Cells(2).Value = reader(2)
                    DataGridView1.Rows(i).Cells(3).Value = reader(3)
                    DataGridView1.Rows(i).Cells(4).Value = reader(4)
                    DataGridView1.Rows(i).Cells(5).Value = reader(5)
                    DataGridView1.Rows(i).Cells(6).Value = reader(6)
                    DataGridView1.Rows(i).Cells(7).Value = reader(7)
                    DataGridView1.Rows(i).Cells(8).Value = reader(8)
                    DataGridView1.Rows(i).Cells(9).Value = reader(9)
                    DataGridView1.Rows(i).Cells(10).Value = reader(10)
                    DataGridView1.Rows(i).Cells(11).Value = reader(11)

                Loop
                reader.Close()
            Next
            ' The selection panel is hidden only after every row has its details, and
            ' companywisereport is then called with the prepared grid.
            GroupBox3.Hide()
            companywisereport()
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' For each DataGridView1 row it runs ten lookups by product name, each reading one aggregate
    ''' value into a shared field, then adds them into column 4. The date-bounded sums use
    ''' DateTimePicker4 as the start and DateTimePicker3 as the end.
    ''' </summary>
    Sub openingstockcomp()
        ' These shared totals are cleared once before the loop, not per row. Each SUM query
        ' returns a single row even when nothing matches, so its field is reassigned for every
        ' product.
        oppqty = Nothing
        oppinfree = Nothing
        oppinqty = Nothing

        cnqty = Nothing
        oppsaleqty = Nothing
        oppsalefree = Nothing
        oppsaleretail = Nothing
        estinopp = Nothing

        oppqtybrk = Nothing
        For j = 0 To DataGridView1.Rows.Count - 1
            cmd = New OleDbCommand("select p.pack2 from productname p where p.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    pack2item = 0
                Else
                    pack2item = reader(0)
                End If
            Loop
            reader.Close()
            ' Opening stock is converted to loose units as packs times pack2 plus loose pieces.
            ' For example, an oppqty sum of 3, a pack2 of 10 and an opploose sum of 4 give 34. If
            ' the pack sum is null, the result is 0 even when loose stock exists.
            cmd = New OleDbCommand("select sum(s.oppqty),sum(s.opploose) from stockentry s,productname p where s.productname=p.productname and s.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    oppqty = 0
                Else
                    oppqty = (Val(reader(0)) * pack2item) + If(IsDBNull(reader(1)), 0, reader(1))
                End If
            Loop
            reader.Close()
            ' The dates are embedded as #MM-dd-yyyy# literals, which is the Access date syntax.
            ' BETWEEN includes both end dates.
            cmd = New OleDbCommand("select  sum(pr.totalloose) from purchaseentrydetail pr where pr.invdate between #" & DateTimePicker4.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and pr.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    oppinqty = 0
                Else
                    oppinqty = reader(0)
                End If
            Loop
            reader.Close()

            ' Only credit-note lines whose returnmode is 'RETURN' are counted.
            cmd = New OleDbCommand("select  sum(pr.totalloose) from creditnotedetail pr where pr.invdate between #" & DateTimePicker4.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and pr.productname=? and returnmode='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    cnqty = 0
                Else
                    cnqty = reader(0)
                End If
            Loop
            reader.Close()


            ' This query and the three sale queries after it count only lines whose seriesname is
            ' 'RETURN'.
            cmd = New OleDbCommand("select  sum(sa.saleqty) from salewhosaledetail sa where sa.invdate between #" & DateTimePicker4.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and sa.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    oppsaleqty = 0
                Else
                    oppsaleqty = reader(0)
                End If
            Loop
            reader.Close()

            cmd = New OleDbCommand("select  sum(sa.salefree) from salewhosaledetail sa where sa.invdate between #" & DateTimePicker4.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and sa.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    oppsalefree = 0
                Else
                    oppsalefree = reader(0)
                End If
            Loop
            reader.Close()

            cmd = New OleDbCommand("select  sum(sa.totalloose) from saleentrydetail sa where sa.invdate between #" & DateTimePicker4.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and sa.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    oppsaleretail = 0
                Else
                    oppsaleretail = reader(0)
                End If
            Loop
            reader.Close()

            cmd = New OleDbCommand("select  sum(sa.totalloose) from saleentrydetailest sa where sa.invdate between #" & DateTimePicker4.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and sa.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    oppestsaleqty = 0
                Else
                    oppestsaleqty = reader(0)
                End If
            Loop
            reader.Close()
            cmd = New OleDbCommand("select  sum(pr.totalloose) from purchaseentrydetailest pr where pr.invdate between #" & DateTimePicker4.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and pr.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    estinopp = 0
                Else
                    estinopp = reader(0)
                End If
            Loop
            reader.Close()

            ' Breakage lines use their own column names, datebr and productnamebr, for the date
            ' range and the product.
            cmd = New OleDbCommand("select  sum(pr.totalloose) from breakageexpiryentry pr where pr.datebr between #" & DateTimePicker4.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# and pr.productnamebr=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1.Rows(j).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    oppqtybrk = 0
                Else
                    oppqtybrk = reader(0)
                End If
            Loop
            reader.Close()
            ' Every component is added, including the sale and breakage sums. For example, an
            ' opening stock of 34, purchases of 20, credit notes of 2 and zero elsewhere write 56
            ' into column 4.
            DataGridView1.Rows(j).Cells(4).Value = (oppqty + oppinqty + oppinfree + cnqty + estinopp) + Val(oppsaleqty + oppsalefree) + oppsaleretail + oppestsaleqty + oppqtybrk
        Next
    End Sub
End Class
