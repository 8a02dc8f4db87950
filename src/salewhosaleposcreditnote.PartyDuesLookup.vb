' Looks up a party's past wholesale sales and bill balances and fills two grids: DataGridView1
' with item lines and DataGridView4mobbilldues with one row per bill and its amount still due. The
' lookup is keyed either by the first address line (F2 in txtaddress1) or by mobile number (F2 or
' Enter in txtmobileno, through partyduesmobilewise). Both paths follow the same order: clear and
' show the grids, read detail lines from the regular and estimate tables, read the bill headers,
' then query the adjustments for each bill and compute its balance. Every query shares cmd, reader
' and cnt, so each reader is closed before the next command runs. A blank or placeholder key opens
' the retailpartyfind search form instead, and Enter moves focus and the yellow highlight to the
' next entry field.
Partial Public Class salewhosaleposcreditnote
    Inherits System.Windows.Forms.Form

    Private Sub txtaddress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress1.KeyDown
        If e.KeyCode = Keys.F2 Then
            ' A blank box or "-" counts as no party entered. The search form opens as an owned
            ' form, labelled "SALEPOS", and its grid is bound to the shared suggest.ds table,
            ' which must have at least four columns for the width settings to work.
            If txtaddress1.Text = "" Or txtaddress1.Text = "-" Then
                Dim r1 As New retailpartyfind
                AddOwnedForm(r1)
                r1.Show()
                r1.Label30.Text = "SALEPOS"
                r1.DataGridView1registrationrpt.DataSource = suggest.ds.Tables("retailpartyfind")
                r1.DataGridView1registrationrpt.Columns(0).Width = 150
                r1.DataGridView1registrationrpt.Columns(1).Width = 200
                r1.DataGridView1registrationrpt.Columns(2).Width = 200
                r1.DataGridView1registrationrpt.Columns(3).Width = 151
                r1.txtaddress1.Select()
                sign = 0
            Else
                RichTextBox2itemdesc.Hide()
                RichTextBox2shipto.Hide()


                ' Clearing both grids first stops rows from an earlier lookup from mixing with
                ' this party's rows.
                DataGridView1.Rows.Clear()
                DataGridView1.Show()

                DataGridView4mobbilldues.Rows.Clear()
                DataGridView4mobbilldues.Show()

                ' Joins each detail line to its bill header on entryno, so only lines of bills
                ' whose address1 exactly matches the text are read. OleDb binds the single ?
                ' placeholder by position.
                cmd = New OleDb.OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and ss.address1=?", cnt)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                reader = cmd.ExecuteReader

                While reader.Read
                    ' Grid row layout: date, entry number, "product : qty+free", rate, discount
                    ' percent, account name and a source tag. For example, product X with qty 10
                    ' and free 2 shows as "X : 10+2", and "W" marks the regular wholesale table.
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "W")
                End While
                reader.Close()

                ' Runs the same query against the estimate detail and header tables, and tags
                ' these rows "E".
                cmd = New OleDb.OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and ss.address1=?", cnt)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                reader = cmd.ExecuteReader

                While reader.Read
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "E")
                End While
                reader.Close()


                ' Column 2 is a literal 0 that the loop below overwrites with the balance. The
                ' resulting cells are: 0 date, 1 invoice number, 2 balance, 3 net amount, 4
                ' receiveamt, 5 cash received, 6 other received, 7 adjustments (starts at 0), 8
                ' ".", 9 0, 10 entry type and 11 account name.
                cmd = New OleDb.OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywho where address1=?", cnt)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView4mobbilldues.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, ".", 0, reader(8), reader(7))
                End While
                reader.Close()

                cmd = New OleDb.OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywhoest where address1=?", cnt)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView4mobbilldues.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, ".", 0, reader(8), reader(7))
                End While
                reader.Close()

                ' Runs one query per bill row, in grid order. Entry type (cell 10) and invoice
                ' number (cell 1) are concatenated onto "" so each parameter is a string even when
                ' the cell is empty.
                For i = 0 To DataGridView4mobbilldues.Rows.Count - 1
                    cmd = New OleDb.OleDbCommand("select sum(adjamt) from saleadjentry where entrytype=? and billno=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView4mobbilldues.Rows(i).Cells(10).Value)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView4mobbilldues.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' SUM over no matching rows still returns one row holding NULL, so the
                        ' adjustment is stored as 0 instead.
                        If IsDBNull(reader(0)) Then
                            DataGridView4mobbilldues.Rows(i).Cells(7).Value = 0
                        Else
                            DataGridView4mobbilldues.Rows(i).Cells(7).Value = reader(0)
                        End If
                    End While
                    reader.Close()
                    ' Balance = net − (cash + other + adjustments); receiveamt in cell 4 is not
                    ' subtracted. For example, net 1000, cash 300, other 100 and adjustment 50
                    ' give 550. Val turns an empty or non-numeric cell into 0.
                    DataGridView4mobbilldues.Rows(i).Cells(2).Value = Val(DataGridView4mobbilldues.Rows(i).Cells(3).Value) - Val(Val(DataGridView4mobbilldues.Rows(i).Cells(5).Value) + Val(DataGridView4mobbilldues.Rows(i).Cells(6).Value) + Val(DataGridView4mobbilldues.Rows(i).Cells(7).Value))
                Next
            End If
        ElseIf e.KeyCode = Keys.Escape Then
            ' Escape moves focus back to the name box.
            txtname.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            txtaddress1.BackColor = Color.White
            txtaddress2.BackColor = Color.Yellow
            txtaddress2.Select()
        Else
        End If
    End Sub

    Private Sub txtaddress_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtaddress1.TextChanged

    End Sub

    Private Sub txtmobileno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmobileno.KeyDown
        If e.KeyCode = Keys.Escape Then
            txtaddress2.Select()
        ElseIf e.KeyCode = Keys.F2 Then
            ' Here "0" counts as an empty mobile number, the way "-" does for the address box.
            If txtmobileno.Text = "" Or txtmobileno.Text = "0" Then
                Dim r1 As New retailpartyfind
                AddOwnedForm(r1)
                r1.Show()
                r1.Label30.Text = "SALEPOS"
                r1.DataGridView1registrationrpt.DataSource = suggest.ds.Tables("retailpartyfind")
                r1.DataGridView1registrationrpt.Columns(0).Width = 150
                r1.DataGridView1registrationrpt.Columns(1).Width = 200
                r1.DataGridView1registrationrpt.Columns(2).Width = 200
                r1.DataGridView1registrationrpt.Columns(3).Width = 151
                r1.txtmobileno.Select()
                sign = 0
            Else
                RichTextBox2itemdesc.Hide()
                RichTextBox2shipto.Hide()

                ' Loads both grids for this mobile number through the shared routine below.
                Call partyduesmobilewise()
            End If
        ElseIf e.KeyCode = Keys.Enter Then
            ' Party lookup and focus routing run only when salesmanshowhide is 0. Otherwise Enter
            ' goes straight to the salesman box.
            If salesmanshowhide = 0 Then
                If chkpartymobno.Checked = True Then
                    ' Fills the address and name from saleentrywho rows that match the mobile
                    ' number. With several matches, the fields keep the last row read. With no
                    ' match, they keep their current text.
                    cmd = New OleDb.OleDbCommand("select address1,address2,accountname from saleentrywho where mobileno=?", cnt)
                    cmd.Parameters.AddWithValue("?", txtmobileno.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        txtaddress1.Text = reader(0)
                        txtaddress2.Text = reader(1)
                        txtname.Text = reader(2)
                    End While
                    reader.Close()
                    ' Refreshes the grids after the fields are filled, so the dues shown match the
                    ' party just selected.
                    Call partyduesmobilewise()
                End If

                GroupBox7item.Show()
                ' When the GST number is "0", focus goes to ComboBox1 preset to "Y". Otherwise it
                ' goes to the product name. cmbsalesman is chosen instead whenever
                ' salesmanshowhide is 1.
                If txtgstno.Text = "0" Then
                    If salesmanshowhide = 1 Then
                        txtmobileno.BackColor = Color.White
                        cmbsalesman.BackColor = Color.Yellow
                        cmbsalesman.Select()
                    Else
                        txtmobileno.BackColor = Color.White
                        ComboBox1.BackColor = Color.Yellow
                        ComboBox1.Text = "Y"
                        ComboBox1.Select()
                    End If
                Else
                    If salesmanshowhide = 1 Then
                        txtmobileno.BackColor = Color.White
                        cmbsalesman.BackColor = Color.Yellow
                        cmbsalesman.Select()
                    Else
                        txtmobileno.BackColor = Color.White
                        txtproductname.BackColor = Color.Yellow
                        txtproductname.Select()
                    End If

                End If
            Else
                cmbsalesman.Select()
            End If
        Else
        End If
    End Sub
    ''' <summary>
    ''' Does the same as the address branch of txtaddress_KeyDown but matches on mobileno. It is
    ''' called from both F2 and Enter in the mobile box. The grids are cleared first, so calling it
    ''' again replaces the rows rather than adding to them.
    ''' </summary>
    Sub partyduesmobilewise()
        DataGridView1.Rows.Clear()

        DataGridView4mobbilldues.Rows.Clear()
        DataGridView4mobbilldues.Show()
        DataGridView1.Show()


        cmd = New OleDb.OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and ss.mobileno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtmobileno.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "W")
        End While
        reader.Close()

        cmd = New OleDb.OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and ss.mobileno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtmobileno.Text)
        reader = cmd.ExecuteReader

        While reader.Read
            ' Estimate lines found by mobile number are tagged "SALE-WEO", while the address
            ' lookup tags the same rows "E".
            DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "SALE-WEO")
        End While
        reader.Close()

        cmd = New OleDb.OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywho where mobileno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtmobileno.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            ' Uses the same 12-cell bill layout as the address lookup, so the balance loop below
            ' reads the same cell indexes.
            DataGridView4mobbilldues.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, ".", 0, reader(8), reader(7))
        End While
        reader.Close()

        cmd = New OleDb.OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywhoest where mobileno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtmobileno.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView4mobbilldues.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, ".", 0, reader(8), reader(7))
        End While
        reader.Close()

        ' For each bill row, adds up the matching adjustments in saleadjentry by entry type and
        ' invoice number. A NULL sum becomes 0.
        For i = 0 To DataGridView4mobbilldues.Rows.Count - 1
            cmd = New OleDb.OleDbCommand("select sum(adjamt) from saleadjentry where entrytype=? and billno=?", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView4mobbilldues.Rows(i).Cells(10).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView4mobbilldues.Rows(i).Cells(1).Value)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    DataGridView4mobbilldues.Rows(i).Cells(7).Value = 0
                Else
                    DataGridView4mobbilldues.Rows(i).Cells(7).Value = reader(0)
                End If
            End While
            reader.Close()
            ' Balance is net minus cash, other receipts and adjustments, as in the address lookup.
            ' For example, net 500, cash 500 and no adjustments gives 0.
            DataGridView4mobbilldues.Rows(i).Cells(2).Value = Val(DataGridView4mobbilldues.Rows(i).Cells(3).Value) - Val(Val(DataGridView4mobbilldues.Rows(i).Cells(5).Value) + Val(DataGridView4mobbilldues.Rows(i).Cells(6).Value) + Val(DataGridView4mobbilldues.Rows(i).Cells(7).Value))

        Next
    End Sub
    ''' <summary>
    ''' Empty handler, so typing in the mobile box triggers no lookup until F2 or Enter.
    ''' </summary>
    Private Sub txtmobileno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmobileno.TextChanged

    End Sub

    ''' <summary>
    ''' This handler and the ones after it have no Handles clause and an empty body, so they do
    ''' nothing when called.
    ''' </summary>
    Private Sub DateTimePicker1order_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub DateTimePicker1order_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DateTimePicker2delivery_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub DateTimePicker2delivery_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtsphright_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtsphright_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtsphleft_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtsphleft_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtsphadd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub


    Private Sub txtsphadd_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtcylright_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtcylright_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtcylleft_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtcylleft_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtcyladd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtcyladd_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtaxisright_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtaxisright_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtaxisleft_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtaxisleft_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtaxisadd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtaxisadd_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Empty body with no Handles clause.
    ''' </summary>
    Private Sub txtframe_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtlens_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtadv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtadv_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Empty body with no Handles clause, so entering the group box does nothing.
    ''' </summary>
    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
