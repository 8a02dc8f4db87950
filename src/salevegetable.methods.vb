Imports System.Data.OleDb
Partial Class salevegetable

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

    Private Function ParamValue(ByVal value As Object) As Object
        If value Is Nothing Then Return ""
        Return value
    End Function

End Class
