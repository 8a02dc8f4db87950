Imports System.Data.OleDb
Partial Class quatationvegetable

    Sub billprintshow()
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For z As Integer = 0 To DataGridView1.Rows.Count - 1
            cmd = New OleDbCommand("select hsncode,unitname,companyname,pack1,barcodeno,mfgname from productname where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(0).Value))
            reader = cmd.ExecuteReader
            Dim barcodeno, companyname, hsncode, pack1, unitname, mfgname As String
            While (reader.Read())
                hsncode = reader(0).ToString()
                unitname = reader(1).ToString()
                companyname = reader(2).ToString()
                pack1 = reader(3).ToString()
                barcodeno = reader(4).ToString()
                mfgname = reader(5).ToString()
            End While
            reader.Close()
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
            cmd.Parameters.AddWithValue("?", greenvegetablework.Labeladdress1.Text)
            cmd.Parameters.AddWithValue("?", greenvegetablework.Labeladdress1.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtaddress1.Text)
            cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
            cmd.Parameters.AddWithValue("?", txtinvnoparty.Text)
            cmd.Parameters.AddWithValue("?", CStr(z + 1))
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(2).Value))
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(3).Value))
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(4).Value))
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(5).Value))
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(6).Value))
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(7).Value))
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(8).Value))
            cmd.Parameters.AddWithValue("?", txtnetamt.Text)
            cmd.Parameters.AddWithValue("?", txttransportcharge.Text)
            cmd.Parameters.AddWithValue("?", txtcarringcharge.Text)
            cmd.Parameters.AddWithValue("?", txtgaddicharge.Text)
            cmd.Parameters.AddWithValue("?", txtlabourcharge.Text)
            cmd.Parameters.AddWithValue("?", txtothercharge.Text)
            cmd.Parameters.AddWithValue("?", txttotalcharge.Text)
            cmd.Parameters.AddWithValue("?", txtfareamt.Text)
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(9).Value))
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(10).Value))
            cmd.Parameters.AddWithValue("?", ParamValue(mfgname))
            cmd.ExecuteNonQuery()
        Next
        printshow.Label1printshow.Text = ("taxinvveg")
        AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    Sub midcal()
        Dim i As Integer
        For i = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(3).Value = "HUNDA" Then
                DataGridView1.Rows(i).Cells(8).Value = Val(DataGridView1.Rows(i).Cells(4).Value) * Val(DataGridView1.Rows(i).Cells(6).Value) + Val(DataGridView1.Rows(i).Cells(7).Value)
            Else
                DataGridView1.Rows(i).Cells(8).Value = Val(DataGridView1.Rows(i).Cells(5).Value) * Val(DataGridView1.Rows(i).Cells(6).Value) + Val(DataGridView1.Rows(i).Cells(7).Value)
            End If
            DataGridView1.Rows(i).Cells(10).Value = Val(DataGridView1.Rows(i).Cells(8).Value) + Val(DataGridView1.Rows(i).Cells(9).Value) - Val(DataGridView1.Rows(i).Cells(11).Value)
            DataGridView1.Rows(i).Cells(12).Value = Val(DataGridView1.Rows(i).Cells(10).Value)
            DataGridView1.Rows(i).Cells(15).Value = DataGridView1.Rows(i).Cells(12).Value
        Next
        Dim j As Integer
        txtamt.Text = 0
        txtnetamt.Text = 0
        txtdis.Text = 0
        txttax.Text = 0
        For j = 0 To DataGridView1.Rows.Count - 1
            txtamt.Text = Val(txtamt.Text) + Val(DataGridView1.Rows(j).Cells(10).Value)
            txtdis.Text = Val(txtdis.Text) + Val(DataGridView1.Rows(j).Cells(7).Value)
            txttax.Text = Val(txttax.Text) + Val(DataGridView1.Rows(j).Cells(9).Value)
            txtnetamt.Text = Val(txtamt.Text) + Val(txttotalcharge.Text) + Val(txtfareamt.Text) + Val(txtcarringcharge.Text)
        Next
    End Sub

    Private Function ParamValue(ByVal value As Object) As Object
        If value Is Nothing Then Return ""
        Return value
    End Function

    ' The item box and its pick-list, as on the vegetable sale screen: typing lists the products,
    ' Down moves into the list, and Enter there (DataGridView2_KeyDown) lists the product's lots.
    Private Sub txtproductname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtproductname.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtproductname.Text = "" Or DataGridView3productname.Rows.Count = 0 Then
                MsgBox("<-- Please Ennter Item Name -->")
                txtproductname.Select()
                Exit Sub
            End If
            DataGridView3productname.Hide()
            txtcode.Select()
        ElseIf e.KeyCode = Keys.Down Then
            DataGridView2.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            DataGridView3productname.Hide()
            DataGridView2.Hide()
        End If
    End Sub

    Private Sub txtproductname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtproductname.TextChanged
        DataGridView2.Show()
        DataGridView3productname.Hide()
        Try
            DataGridView2.Rows.Clear()
            cmd = New OleDbCommand("select productname from productname where productname like ?", cnt)
            cmd.Parameters.AddWithValue("@productname", "%" & txtproductname.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView2.Rows.Add(New Object() {reader(0)})
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' Adds the item line in the columns that midcal and the save read (txtlabour's Enter comes
    ' here); the quotation has no less amount or net-rate box, so those cells start at 0.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If txtproductname.Text = "" Then
            MsgBox("<-- Please Ennter Item Name -->")
            txtproductname.Select()
            Exit Sub
        End If
        For Each t In {txtqty, txtweight, txtsalerate, txtgexp, txtlabour}
            If t.Text = "" Then t.Text = 0
        Next
        DataGridView1.Rows.Add(New Object() {txtproductname.Text, txtcode.Text, txttrademarkcompany.Text, txtcarry.Text, txtqty.Text, txtweight.Text, txtsalerate.Text, txtgexp.Text, txtamountmid.Text, txtlabour.Text, txtamounttotalmid.Text, 0, 0, 0, 0, txtamountmid.Text, txtvannoitem.Text})
        midcal()
        txtproductname.Text = ""
        txtcode.Text = "0"
        txtqty.Text = "0"
        txtweight.Text = 0
        txtsalerate.Text = 0
        txtgexp.Text = 0
        txtlabour.Text = 0
        DataGridView3productname.Hide()
        txtproductname.Select()
    End Sub

End Class
