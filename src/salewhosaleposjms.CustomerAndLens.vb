' Drives keyboard movement through the customer fields of a wholesale sale form and, on request,
' fills two grids with that customer's past sale lines and bill balances. F2 on the address or
' mobile box either opens a party search form (when the box is blank or holds its placeholder) or
' queries both the billed and the estimate tables for matching sales. The form-level cmd, reader
' and cnt are reused by every query in turn, so each reader is closed before the next command is
' executed on the same connection. The remaining lens, date and frame handlers have empty bodies.
Partial Public Class salewhosaleposjms
    Inherits System.Windows.Forms.Form

    Private Sub txtaddress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress1.KeyDown
        If e.KeyCode = Keys.F2 Then
            ' A single "-" counts as no address, so the search form opens instead of querying
            ' every sale stored with that dash.
            If txtaddress1.Text = "" Or txtaddress1.Text = "-" Then
                Dim f2 As New retailpartyfind
                AddOwnedForm(f2)
                f2.Show()
                f2.Label30.Text = "SALEPOS"
                ' The search grid is bound to a table held in the shared suggest dataset; setting
                ' Columns(3).Width needs that table to expose at least four columns, otherwise the
                ' indexer throws.
                f2.DataGridView1registrationrpt.DataSource = suggest.ds.Tables("retailpartyfind")
                f2.DataGridView1registrationrpt.Columns(0).Width = 150
                f2.DataGridView1registrationrpt.Columns(1).Width = 200
                f2.DataGridView1registrationrpt.Columns(2).Width = 200
                f2.DataGridView1registrationrpt.Columns(3).Width = 151
                f2.txtaddress1.Select()
                ' The shared suggest.sign flag is reset to 0 only after the search form has been
                ' shown and set up.
                suggest.sign = 0

            Else


                RichTextBox2itemdesc.Hide()
                RichTextBox2shipto.Hide()
                ' Both grids are cleared before refilling, so pressing F2 again replaces the
                ' history instead of appending duplicate rows.
                DataGridView1.Rows.Clear()
                DataGridView1.Show()
                DataGridView4mobbilldues.Rows.Clear()
                DataGridView4mobbilldues.Show()
                ' Detail lines are joined to their bill header on entryno and filtered by the
                ' header's address1; OLE DB parameters are positional "?" marks, so AddWithValue
                ' calls must follow the order of the marks. Each row packs product, quantity and
                ' free quantity into one cell, e.g. product ABC with saleqty 10 and salefree 2
                ' shows "ABC : 10+2".
                cmd = New OleDb.OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and ss.address1=?", cnt)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "W")
                Loop
                reader.Close()
                ' Same query shape against the estimate tables; the trailing "E" tag separates
                ' these rows from billed ones marked "W".
                cmd = New OleDb.OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and ss.address1=?", cnt)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "E")
                Loop
                reader.Close()
                '' sale entry during bill palce
                cmd = New OleDb.OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywho where address1=?", cnt)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView4mobbilldues.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, ".", 0, reader(8), reader(7))
                Loop
                reader.Close()
                '' sale entry during est
                cmd = New OleDb.OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywhoest where address1=?", cnt)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView4mobbilldues.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, ".", 0, reader(8), reader(7))
                Loop
                reader.Close()


                ' Every dues row, billed or estimate, gets its adjustment total looked up by its
                ' entry type (cell 10) and bill number (cell 1); prefixing "" turns the cell
                ' values into strings for the parameters.
                For i = 0 To DataGridView4mobbilldues.Rows.Count - 1
                    cmd = New OleDb.OleDbCommand("select sum(adjamt) from saleadjentry where entrytype=? and billno=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView4mobbilldues.Rows(i).Cells(10).Value)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView4mobbilldues.Rows(i).Cells(1).Value)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        ' SUM over no matching rows returns NULL, so a bill without adjustments
                        ' stores 0 rather than DBNull.
                        If IsDBNull(reader(0)) Then
                            DataGridView4mobbilldues.Rows(i).Cells(7).Value = 0
                        Else
                            DataGridView4mobbilldues.Rows(i).Cells(7).Value = reader(0)
                        End If
                    Loop
                    reader.Close()
                    ' Balance = net amount minus cash received, other received and adjustments;
                    ' cell 4 (receiveamt) is not part of it. Example: net 1000, cash 300, other
                    ' 200, adjusted 100 gives 400. Val turns blank or non-numeric cells into 0.
                    DataGridView4mobbilldues.Rows(i).Cells(2).Value = Val(DataGridView4mobbilldues.Rows(i).Cells(3).Value) - Val((Val(DataGridView4mobbilldues.Rows(i).Cells(5).Value) + Val(DataGridView4mobbilldues.Rows(i).Cells(6).Value) + Val(DataGridView4mobbilldues.Rows(i).Cells(7).Value)))

                Next


            End If
        ElseIf e.KeyCode = Keys.Escape Then
            ' Escape steps back to the previous field in the entry order.
            txtname.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            txtaddress1.BackColor = Color.White
            txtaddress2.BackColor = Color.Yellow
            txtaddress2.Select()
        Else

        End If
    End Sub

    Private Sub txtaddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddress1.TextChanged

    End Sub
    Private Sub txtmobileno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmobileno.KeyDown
        If e.KeyCode = Keys.Escape Then
            txtaddress2.Select()
        ElseIf e.KeyCode = Keys.F2 Then
            ' "0" is the placeholder for an empty mobile number, so it opens the search form like
            ' a blank box.
            If txtmobileno.Text = "" Or txtmobileno.Text = "0" Then
                Dim f2 As New retailpartyfind
                AddOwnedForm(f2)
                f2.Show()
                f2.Label30.Text = "SALEPOS"
                f2.DataGridView1registrationrpt.DataSource = suggest.ds.Tables("retailpartyfind")
                f2.DataGridView1registrationrpt.Columns(0).Width = 150
                f2.DataGridView1registrationrpt.Columns(1).Width = 200
                f2.DataGridView1registrationrpt.Columns(2).Width = 200
                f2.DataGridView1registrationrpt.Columns(3).Width = 151
                f2.txtmobileno.Select()
                suggest.sign = 0

            Else
                RichTextBox2itemdesc.Hide()
                RichTextBox2shipto.Hide()
                ' Unlike the address path, the mobile path loads its history through the shared
                ' routine below.
                partyduesmobilewise()

            End If
        ElseIf e.KeyCode = Keys.Enter Then
            ' When salesmanshowhide is anything but 0, Enter skips the autofill and jumps straight
            ' to the salesman list.
            If salesmanshowhide = 0 Then
                If chkpartymobno.Checked = True Then
                    ' If several sales share the number, each row read overwrites the three boxes,
                    ' so the last row returned wins; no rows leaves the boxes as typed.
                    cmd = New OleDb.OleDbCommand("select address1,address2,accountname from saleentrywho where mobileno=?", cnt)
                    cmd.Parameters.AddWithValue("?", txtmobileno.Text)
                    reader = cmd.ExecuteReader()
                    Do While reader.Read
                        txtaddress1.Text = reader(0)
                        txtaddress2.Text = reader(1)
                        txtname.Text = reader(2)
                    Loop
                    reader.Close()
                    ' Dues are reloaded after the autofill so the grids match the number just
                    ' confirmed.
                    partyduesmobilewise()
                End If
                GroupBox7item.Show()
                ' A GST box holding "0" routes focus to ComboBox1, preset to "Y"; any other GST
                ' value goes straight to the product name. Within this branch salesmanshowhide is
                ' 0, so the salesman checks take their Else paths.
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



        End If
    End Sub
    ''' <summary>
    ''' Loads item history and bill balances for the number in txtmobileno, used by both F2 and
    ''' Enter on that box. It runs the same four queries and balance pass as the address path, keyed
    ''' on mobileno, except that estimate detail rows are tagged "SALE-WEO" instead of "E".
    ''' </summary>
    Sub partyduesmobilewise()
        ' Grids are cleared first so repeated calls replace rather than append rows.
        DataGridView1.Rows.Clear()
        DataGridView4mobbilldues.Rows.Clear()
        DataGridView4mobbilldues.Show()
        DataGridView1.Show()
        cmd = New OleDb.OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and ss.mobileno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtmobileno.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "W")
        Loop
        reader.Close()
        cmd = New OleDb.OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and ss.mobileno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtmobileno.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "SALE-WEO")
        Loop
        reader.Close()
        '' sale entry during bill palce
        cmd = New OleDb.OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywho where mobileno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtmobileno.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView4mobbilldues.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, ".", 0, reader(8), reader(7))
        Loop
        reader.Close()
        '' sale entry during est
        cmd = New OleDb.OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywhoest where mobileno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtmobileno.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView4mobbilldues.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, ".", 0, reader(8), reader(7))
        Loop
        reader.Close()

        ' The adjustment lookup and balance formula match the address path: NULL sums become 0,
        ' and balance is net minus cash, other and adjusted amounts.
        For i = 0 To DataGridView4mobbilldues.Rows.Count - 1
            cmd = New OleDb.OleDbCommand("select sum(adjamt) from saleadjentry where entrytype=? and billno=?", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView4mobbilldues.Rows(i).Cells(10).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView4mobbilldues.Rows(i).Cells(1).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) Then
                    DataGridView4mobbilldues.Rows(i).Cells(7).Value = 0
                Else
                    DataGridView4mobbilldues.Rows(i).Cells(7).Value = reader(0)
                End If
            Loop
            reader.Close()
            DataGridView4mobbilldues.Rows(i).Cells(2).Value = Val(DataGridView4mobbilldues.Rows(i).Cells(3).Value) - Val((Val(DataGridView4mobbilldues.Rows(i).Cells(5).Value) + Val(DataGridView4mobbilldues.Rows(i).Cells(6).Value) + Val(DataGridView4mobbilldues.Rows(i).Cells(7).Value)))
        Next
    End Sub

    Private Sub txtmobileno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobileno.TextChanged

    End Sub



    ''' <summary>
    ''' These handlers carry no Handles clause, so declaring them attaches nothing to any control
    ''' event; all have empty bodies.
    ''' </summary>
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

    ''' <summary>
    ''' Named for a lens box while the key handler above it is named for the frame box; both are
    ''' empty.
    ''' </summary>
    Private Sub txtlens_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtadv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtadv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Empty as well and without a Handles clause, so entering the group box runs no code from
    ''' here.
    ''' </summary>
    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
