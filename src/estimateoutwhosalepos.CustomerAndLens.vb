' Builds, for one wholesale customer found by first address line or by mobile number, a history of
' sold items and a per-bill outstanding-dues list drawn from both the final wholesale sale tables
' and the estimate tables, and moves keyboard focus through the customer fields. F2 in either box
' opens a party-finder form when the box is empty, or else reloads both grids; Enter moves focus
' on, first filling address and name from estimate headers when the mobile checkbox is ticked.
' Every query reuses the form's cmd, reader and connection cnt, so each reader is closed before
' the next command executes. Dues are worked out only after both bill lists are loaded, because
' each row's adjustment lookup reads the entry type and bill number already stored in that row.
Partial Public Class estimateoutwhosalepos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' F2 with an empty address opens the finder, and F2 with text runs the same lookup as
    ''' partyduesmobilewise but matches on address1 and tags estimate item rows "E" rather than
    ''' "SALE-WEO". Escape returns to the name box, and Enter moves the yellow highlight and focus
    ''' to the second address line.
    ''' </summary>
    Private Sub txtaddress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress1.KeyDown
        If (e.KeyCode = Keys.F2) Then
            If txtaddress1.Text = "" Then
                ' The finder is added as an owned form so it stays tied to this one. Its grid is
                ' bound to the cached "retailpartyfind" table, its label is set to "SALE-WEO", its
                ' first four column widths are fixed, and sign is reset to 0.
                Dim obj1 As New retailpartyfind
                AddOwnedForm(obj1)
                obj1.Show()
                obj1.Label30.Text = "SALE-WEO"
                obj1.DataGridView1registrationrpt.DataSource = ds.Tables("retailpartyfind")
                obj1.DataGridView1registrationrpt.Columns(0).Width = 150
                obj1.DataGridView1registrationrpt.Columns(1).Width = 200
                obj1.DataGridView1registrationrpt.Columns(2).Width = 200
                obj1.DataGridView1registrationrpt.Columns(3).Width = 151
                sign = 0
            Else

                ' Both grids are cleared first so that each F2 press replaces the earlier result
                ' instead of appending to it.
                DataGridView1.Rows.Clear()
                DataGridView1.Show()
                DataGridView4mobbilldues.Rows.Clear()
                DataGridView4mobbilldues.Show()
                ' Detail rows are joined to sale headers on entryno. The third cell packs product,
                ' quantity and free quantity as "product : 2+1", and the last cell "W" marks a
                ' final wholesale sale.
                cmd = New OleDb.OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and ss.address1=?", cnt)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "W")
                Loop
                reader.Close()
                ' The same query runs against the estimate detail and header tables, and these
                ' rows are marked "E" so the two sources stay distinguishable in one grid.
                cmd = New OleDb.OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and ss.address1=?", cnt)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "E")
                Loop
                reader.Close()
                '***********fill 4 grid
                cmd = New OleDb.OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywho where address1=?", cnt)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    Me.DataGridView4mobbilldues.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, ".", 0, reader(8), reader(7))
                Loop
                reader.Close()
                cmd = New OleDb.OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywhoest where address1=?", cnt)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    Me.DataGridView4mobbilldues.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, ".", 0, reader(8), reader(7))
                Loop
                reader.Close()
                ' For every bill row, adjustments are summed by entry type (cell 10) and bill
                ' number (cell 1). SUM returns one row, whose value is NULL when nothing matches,
                ' so that case is written as 0.
                For i = 0 To DataGridView4mobbilldues.Rows.Count - 1
                    cmd = New OleDb.OleDbCommand("select sum(adjamt) from saleadjentry where entrytype=? and billno=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4mobbilldues.Rows(i).Cells(10).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4mobbilldues.Rows(i).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        If IsDBNull(reader(0)) Then
                            DataGridView4mobbilldues.Rows(i).Cells(7).Value = 0
                        Else
                            Me.DataGridView4mobbilldues.Rows(i).Cells(7).Value = reader(0)
                        End If
                    Loop
                    reader.Close()
                    ' Dues = net − (cash + other + adjustment); the receiveamt in cell 4 is not
                    ' part of the sum. Example: net 1000, cash 300, other 200, adjustment 100
                    ' gives 400. Val turns a blank or non-numeric cell into 0.
                    Me.DataGridView4mobbilldues.Rows(i).Cells(2).Value = Val(DataGridView4mobbilldues.Rows(i).Cells(3).Value) - (Val(DataGridView4mobbilldues.Rows(i).Cells(5).Value) + Val(DataGridView4mobbilldues.Rows(i).Cells(6).Value) + Val(DataGridView4mobbilldues.Rows(i).Cells(7).Value))
                Next

            End If

        ElseIf (e.KeyCode = Keys.Escape) Then

            txtname.Select()
        ElseIf (e.KeyCode = Keys.Enter) Then
            txtaddress1.BackColor = System.Drawing.Color.White
            txtaddress2.BackColor = System.Drawing.Color.Yellow
            txtaddress2.Select()
        Else

        End If
    End Sub
    ''' <summary>
    ''' Fills the same two grids as the address lookup but matches headers on mobileno. It is called
    ''' from the mobile box on F2 with text, and on Enter after the address and name have been
    ''' prefilled.
    ''' </summary>
    Sub partyduesmobilewise()
        DataGridView1.Rows.Clear()
        DataGridView1.Show()
        DataGridView4mobbilldues.Rows.Clear()
        DataGridView4mobbilldues.Show()
        DataGridView1.Show()
        Dim i As Integer
        cmd = New OleDb.OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and ss.mobileno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtmobileno.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "W")
        Loop
        reader.Close()
        cmd = New OleDb.OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and ss.mobileno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtmobileno.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            ' Estimate item rows built here carry "SALE-WEO" in their last cell, whereas the
            ' address lookup marks them "E".
            Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "SALE-WEO")
        Loop
        reader.Close()
        '***********fill 4 grid
        cmd = New OleDb.OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywho where mobileno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtmobileno.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            Me.DataGridView4mobbilldues.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, ".", 0, reader(8), reader(7))

        Loop
        reader.Close()
        cmd = New OleDb.OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywhoest where mobileno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtmobileno.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            Me.DataGridView4mobbilldues.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, ".", 0, reader(8), reader(7))
        Loop
        reader.Close()
        ' This loop runs only after both header queries, so every row already holds the entry type
        ' and bill number that the adjustment query needs.
        For i = 0 To DataGridView4mobbilldues.Rows.Count - 1
            cmd = New OleDb.OleDbCommand("select sum(adjamt) from saleadjentry where entrytype=? and billno=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4mobbilldues.Rows(i).Cells(10).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4mobbilldues.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    DataGridView4mobbilldues.Rows(i).Cells(7).Value = 0
                Else
                    Me.DataGridView4mobbilldues.Rows(i).Cells(7).Value = reader(0)
                End If
            Loop
            reader.Close()

            Me.DataGridView4mobbilldues.Rows(i).Cells(2).Value = Val(DataGridView4mobbilldues.Rows(i).Cells(3).Value) - (Val(DataGridView4mobbilldues.Rows(i).Cells(5).Value) + Val(DataGridView4mobbilldues.Rows(i).Cells(6).Value) + Val(DataGridView4mobbilldues.Rows(i).Cells(7).Value))

        Next
    End Sub

    Private Sub txtaddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddress1.TextChanged

    End Sub

    Private Sub txtmobileno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmobileno.KeyDown
       
      
        ' Escape returns focus to the second address line. F2 opens the finder when the box is
        ' empty, or otherwise loads both grids for the typed number.
        If (e.KeyCode = Keys.Escape) Then
            txtaddress2.Select()
        ElseIf (e.KeyCode = Keys.F2) Then
            If txtmobileno.Text = "" Then
                Dim obj1 As New retailpartyfind
                AddOwnedForm(obj1)
                obj1.Show()
                obj1.Label30.Text = "SALE-WEO"
                obj1.DataGridView1registrationrpt.DataSource = ds.Tables("retailpartyfind")
                obj1.DataGridView1registrationrpt.Columns(0).Width = 150
                obj1.DataGridView1registrationrpt.Columns(1).Width = 200
                obj1.DataGridView1registrationrpt.Columns(2).Width = 200
                obj1.DataGridView1registrationrpt.Columns(3).Width = 151
                sign = 0
            Else

                partyduesmobilewise()


            End If
            
        ElseIf (e.KeyCode = Keys.Enter) Then

            ' When the checkbox is ticked, address and name are copied from estimate headers with
            ' this mobile number. With several matches the loop leaves the values of the last row
            ' read, and with none the boxes keep their current text, after which the grids are
            ' loaded.
            If (chkpartymobno.Checked) = True Then
                cmd = New OleDb.OleDbCommand("select address1,address2,accountname from saleentrywhoest where mobileno=?", cnt)
                cmd.Parameters.AddWithValue("?", txtmobileno.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    txtaddress1.Text = reader(0)
                    txtaddress2.Text = reader(1)
                    txtname.Text = reader(2)
                Loop
                reader.Close()
                partyduesmobilewise()
            Else
            End If
            ' The item entry group is shown whether or not the prefill ran.
            GroupBox7item.Show()
            ' Focus routing: when salesmanshowhide is 1, the salesman combo gets focus in both
            ' branches. Otherwise a GST number of "0" sends focus to ComboBox1 preset to "N", and
            ' any other GST value goes straight to the product name box.
            If txtgstno.Text = "0" Then
                If salesmanshowhide = 1 Then
                    txtgstno.BackColor = Color.White
                    cmbsalesman.BackColor = Color.Yellow
                    cmbsalesman.Select()
                Else
                    txtmobileno.BackColor = Color.White
                    ComboBox1.BackColor = Color.Yellow
                    ComboBox1.Text = "N"
                    ComboBox1.Select()
                End If
            Else
                If salesmanshowhide = 1 Then
                    txtgstno.BackColor = Color.White
                    cmbsalesman.BackColor = Color.Yellow
                    cmbsalesman.Select()
                Else
                    txtmobileno.BackColor = Color.White
                    txtproductname.BackColor = Color.Yellow
                    txtproductname.Select()
                End If
            End If
        End If
    End Sub

    Private Sub txtmobileno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmobileno.KeyPress


    End Sub

    Private Sub txtmobileno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobileno.TextChanged

    End Sub

    Private Sub DateTimePicker1order_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub DateTimePicker1order_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DateTimePicker2delivery_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub DateTimePicker2delivery_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtsphright_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtsphright_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtsphleft_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtsphleft_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtsphadd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtsphadd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtcylright_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtcylright_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtcylleft_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtcylleft_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtcyladd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtcyladd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtaxisright_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtaxisright_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtaxisleft_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtaxisleft_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtaxisadd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtaxisadd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtframe_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtlens_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtadv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtadv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
