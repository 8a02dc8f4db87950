' Looks up a party's sales history and outstanding bill dues on the wholesale sale form, keyed by
' address or by mobile number. Pressing F2 in either box opens a party-search form when the box is
' empty or holds its placeholder. Otherwise it fills DataGridView1 with item lines and
' DataGridView4mobbilldues with bills, drawing on both the regular wholesale tables and the
' estimate tables. For each bill, the adjustment total is then fetched and the due amount worked
' out. All queries share the form-level cmd, reader and cnt, so each reader is closed before the
' next command runs on the same connection.
Imports System.Data.OleDb
Partial Public Class salewhosalepos
    Inherits System.Windows.Forms.Form

    Private Sub txtaddress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress1.KeyDown
        If e.KeyCode = Keys.F2 Then
            ' An empty box or the "-" placeholder means no party has been chosen yet, so the
            ' search form opens instead of the dues lookup.
            If txtaddress1.Text = "" Or txtaddress1.Text = "-" Then
                Dim retailpartyfind As New retailpartyfind
                Me.AddOwnedForm(retailpartyfind)
                retailpartyfind.Show()
                retailpartyfind.Label30.Text = "SALEPOS"
                ' The grid shows whatever the shared suggest.ds table "retailpartyfind" holds at
                ' this moment. The width settings below index Columns(0) to Columns(3), so that
                ' table needs at least four columns.
                retailpartyfind.DataGridView1registrationrpt.DataSource = suggest.ds.Tables("retailpartyfind")


                retailpartyfind.DataGridView1registrationrpt.Columns(0).Width = 150
                retailpartyfind.DataGridView1registrationrpt.Columns(1).Width = 200
                retailpartyfind.DataGridView1registrationrpt.Columns(2).Width = 200
                retailpartyfind.DataGridView1registrationrpt.Columns(3).Width = 151
                ' Focus goes to the search form's own address box, so the user keeps typing in the
                ' matching field there.
                retailpartyfind.txtaddress1.Select()
                suggest.sign = 0

            Else
                ' The two rich text boxes are hidden so the grids can be seen. Both grids are
                ' cleared first so that a repeated F2 replaces rows rather than piling them up.
                RichTextBox2itemdesc.Hide()
                RichTextBox2shipto.Hide()
                DataGridView1.Rows.Clear()
                DataGridView1.Show()
                DataGridView4mobbilldues.Rows.Clear()
                DataGridView4mobbilldues.Show()
                ' Detail lines are joined to their header on entryno, and only headers whose
                ' address1 exactly equals the box text are kept. OleDb binds "?" parameters by
                ' position, so the AddWithValue calls must follow placeholder order.
                cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and ss.address1=?", cnt)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' Item grid columns are date, entry no, "product : qty+free", rate, discount,
                    ' account, and a source tag. "W" marks regular wholesale lines and "E" marks
                    ' estimate lines.
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "W")
                End While
                reader.Close()

                ' The same query runs against the estimate detail and header tables, so one
                ' party's regular and estimate lines end up in the same grid.
                cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and ss.address1=?", cnt)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "E")
                End While
                reader.Close()
                ' The literal 0 in the third select position reserves the due column, which is
                ' filled in by the loop below.
                cmd = New OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywho where address1=?", cnt)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' Bill grid layout: 0 date, 1 invoice no, 2 due, 3 net, 4 receive, 5 cash
                    ' received, 6 other received, 7 adjustments (starts at 0), 8 ".", 9 0, 10
                    ' entry type, 11 account name. Later code reads cells by these indexes.
                    DataGridView4mobbilldues.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, ".", 0, reader(8), reader(7))
                End While
                reader.Close()

                cmd = New OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywhoest where address1=?", cnt)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView4mobbilldues.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, ".", 0, reader(8), reader(7))
                End While
                reader.Close()

                ' Each bill row, regular and estimate alike, gets its adjustment sum from
                ' saleadjentry, matched on entry type (cell 10) and bill number (cell 1).
                For i = 0 To DataGridView4mobbilldues.Rows.Count - 1

                    cmd = New OleDbCommand("select sum(adjamt) from saleadjentry where entrytype=? and billno=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4mobbilldues.Rows(i).Cells(10).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4mobbilldues.Rows(i).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' SUM over no matching rows returns NULL, so a bill with no adjustments
                        ' gets 0 in the adjustments cell.
                        If IsDBNull(reader(0)) = True Then
                            DataGridView4mobbilldues.Rows(i).Cells(7).Value = 0
                        Else
                            DataGridView4mobbilldues.Rows(i).Cells(7).Value = reader(0)

                        End If
                    End While
                    reader.Close()
                    ' Due = net − (cash received + other received + adjustments). The receive
                    ' column (cell 4) is not part of it. For example, net 1000, cash 300, other
                    ' 200 and adjustments 100 give a due of 400.
                    DataGridView4mobbilldues.Rows(i).Cells(2).Value = Val(DataGridView4mobbilldues.Rows(i).Cells(3).Value) - Val(Val(DataGridView4mobbilldues.Rows(i).Cells(5).Value) + Val(DataGridView4mobbilldues.Rows(i).Cells(6).Value) + Val(DataGridView4mobbilldues.Rows(i).Cells(7).Value))
                Next
            End If

        ElseIf e.KeyCode = Keys.Escape Then
            ' Escape moves back to the name field, the field before the address in the entry
            ' order.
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
            ' For the mobile box, the placeholder that opens the search form is "0" rather than
            ' "-".
            If txtmobileno.Text = "" Or txtmobileno.Text = "0" Then
                Dim retailpartyfind As New retailpartyfind
                Me.AddOwnedForm(retailpartyfind)
                retailpartyfind.Show()
                retailpartyfind.Label30.Text = "SALEPOS"
                retailpartyfind.DataGridView1registrationrpt.DataSource = suggest.ds.Tables("retailpartyfind")


                retailpartyfind.DataGridView1registrationrpt.Columns(0).Width = 150
                retailpartyfind.DataGridView1registrationrpt.Columns(1).Width = 200
                retailpartyfind.DataGridView1registrationrpt.Columns(2).Width = 200
                retailpartyfind.DataGridView1registrationrpt.Columns(3).Width = 151
                retailpartyfind.txtmobileno.Select()
                suggest.sign = 0

            Else
                RichTextBox2itemdesc.Hide()
                RichTextBox2shipto.Hide()
                ' Unlike the address path, the mobile lookup lives in partyduesmobilewise so that
                ' the Enter handler can reuse it.
                partyduesmobilewise()
            End If
        ElseIf e.KeyCode = Keys.Enter Then
            ' If salesmanshowhide is not 0, Enter skips the party fill and goes straight to the
            ' salesman combo.
            If salesmanshowhide = 0 Then
                ' With the checkbox ticked, the mobile number fills in address and name from past
                ' wholesale bills. Each matching row overwrites the fields, so the last row read
                ' wins. If nothing matches, the fields keep their current text.
                If chkpartymobno.Checked Then
                    cmd = New OleDbCommand("select address1,address2,accountname from saleentrywho where mobileno=?", cnt)
                    cmd.Parameters.AddWithValue("?", txtmobileno.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        txtaddress1.Text = reader(0)
                        txtaddress2.Text = reader(1)
                        txtname.Text = reader(2)
                    End While
                    reader.Close()
                    partyduesmobilewise()
                End If
                ' The item entry group is shown whether or not the party details were filled in.
                GroupBox7item.Show()

                ' A GST number of "0" sends focus to ComboBox1 preset to "Y". Any other GST number
                ' sends focus directly to product name entry.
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
    ''' Does the same job as the address F2 path but filters by mobileno. It also totals
    ''' regular-bill net amounts into lblmobnonetamt. It reads txtmobileno directly and needs the
    ''' shared connection cnt to be open.
    ''' </summary>
    Sub partyduesmobilewise()
        DataGridView1.Rows.Clear()
        DataGridView4mobbilldues.Rows.Clear()
        DataGridView4mobbilldues.Show()
        DataGridView1.Show()
        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and ss.mobileno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtmobileno.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "W")
        End While
        reader.Close()

        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and ss.mobileno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtmobileno.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            ' Estimate lines here are tagged "SALE-WEO", whereas the address path tags them "E".
            ' Code that reads the tag column sees different values depending on which lookup
            ' filled the grid.
            DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "SALE-WEO")
        End While
        reader.Close()
        ' The total is reset before summing so that repeated lookups do not add onto an earlier
        ' party's figure.
        lblmobnonetamt.Text = 0
        cmd = New OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywho where mobileno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtmobileno.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView4mobbilldues.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, ".", 0, reader(8), reader(7))
            ' Only bills from saleentrywho add to the total, because the estimate loop below
            ' leaves the label alone. Two bills with net 500 and 750 make the label read 1250.
            lblmobnonetamt.Text = Val(lblmobnonetamt.Text) + reader(3)
        End While
        reader.Close()

        cmd = New OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywhoest where mobileno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtmobileno.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView4mobbilldues.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), 0, ".", 0, reader(8), reader(7))
        End While
        reader.Close()

        ' The adjustment and due calculation is identical to the address path. It covers every
        ' row, including the estimate bills added just above.
        For i = 0 To DataGridView4mobbilldues.Rows.Count - 1

            cmd = New OleDbCommand("select sum(adjamt) from saleadjentry where entrytype=? and billno=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4mobbilldues.Rows(i).Cells(10).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4mobbilldues.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    DataGridView4mobbilldues.Rows(i).Cells(7).Value = 0
                Else
                    DataGridView4mobbilldues.Rows(i).Cells(7).Value = reader(0)

                End If
            End While
            reader.Close()
            ' Due = net − (cash + other + adjustments). For example, net 800, cash 500, other 0
            ' and adjustments 50 leave a due of 250 in cell 2.
            DataGridView4mobbilldues.Rows(i).Cells(2).Value = Val(DataGridView4mobbilldues.Rows(i).Cells(3).Value) - Val(Val(DataGridView4mobbilldues.Rows(i).Cells(5).Value) + Val(DataGridView4mobbilldues.Rows(i).Cells(6).Value) + Val(DataGridView4mobbilldues.Rows(i).Cells(7).Value))
        Next
    End Sub
    Private Sub txtmobileno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobileno.TextChanged

    End Sub

    Private Sub DateTimePicker1order_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub DateTimePicker1order_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DateTimePicker2delivery_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub DateTimePicker2delivery_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtsphright_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtsphright_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtsphleft_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtsphleft_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtsphadd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtsphadd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtcylright_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtcylright_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtcylleft_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtcylleft_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtcyladd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtcyladd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtaxisright_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtaxisright_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtaxisleft_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtaxisleft_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtaxisadd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtaxisadd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtframe_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtlens_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtadv_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtadv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
