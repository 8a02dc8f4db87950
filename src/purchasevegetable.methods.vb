Imports System.Data.OleDb
Partial Class purchasevegetable

    ' Save of a new bill: the header goes into purgreenveg and each line into purchasegreenveg,
    ' in the columns that purupdatevegetable and bijakentry read back.
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If purvegcheck() = False Then Exit Sub
        If MsgBox("DO YOU WANT TO SAVE", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            cmd = New OleDbCommand("select max(entryno)+1 from purgreenveg", cnt)
            reader = cmd.ExecuteReader()
            While reader.Read()
                If IsDBNull(reader(0)) Then
                    txtinvnoauoto.Text = 1
                Else
                    txtinvnoauoto.Text = reader(0)
                End If
            End While
            reader.Close()
            purvegsave()
        End If
    End Sub

    ' Update of a bill opened from purupdatevegetable: its stored lines leave stock and are
    ' written again under the same entry number.
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If purvegcheck() = False Then Exit Sub
        If MsgBox("DO YOU WANT TO UPDATE", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            purvegdelete()
            purvegsave()
        End If
    End Sub

    Private Sub btndel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndel.Click
        If MsgBox("DO YOU WANT TO BIILL DELETE : " & txtinvnoauoto.Text & " ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            purvegdelete()
            MsgBox("<---- Delete Success ---->")
            DataGridView1.Rows.Clear()
        End If
    End Sub

    Function purvegcheck() As Boolean
        If txtname.Text = "" Then
            MsgBox("<--- Please Fill Account Name --- >")
            txtname.Select()
            Return False
        End If
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("<--- Please Fill Product Name --- >")
            txtproductname.Select()
            Return False
        End If
        Return True
    End Function

    Sub purvegsave()
        Try
            cmd = New OleDbCommand("insert into purgreenveg values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'PUR-VEG')", cnt)
            For Each v In New Object() {Val(txtinvnoauoto.Text), DATETIMEPIKERreg.Text, txtname.Text, txtmobno.Text, txtaddress1.Text, txtinvnoparty.Text, txtvanno.Text, txttransportname.Text, ComboBox1.Text, cmbrefby.Text, Val(txtamt.Text), Val(txtdis.Text), Val(txttax.Text), Val(txtnetamt.Text), accountwork.lblusername.Text}
                cmd.Parameters.AddWithValue("?", v)
            Next
            cmd.ExecuteNonQuery()
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                ' Cell 6 is the column that the list fills with 0; the others follow the table.
                cmd = New OleDbCommand("insert into purchasegreenveg values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'PUR-VEG')", cnt)
                For Each v In New Object() {Val(txtinvnoauoto.Text), DATETIMEPIKERreg.Text, txtname.Text, txtmobno.Text, txtaddress1.Text, txtinvnoparty.Text, txtvanno.Text, txttransportname.Text, ComboBox1.Text, cmbrefby.Text}
                    cmd.Parameters.AddWithValue("?", v)
                Next
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value & "")
                For Each c In {2, 3, 4, 5, 7, 8, 9, 10, 11, 12, 13}
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(i).Cells(c).Value & ""))
                Next
                cmd.Parameters.AddWithValue("?", accountwork.lblusername.Text)
                cmd.ExecuteNonQuery()

                ' The line's quantity comes into stock under its code as batch; a new code starts
                ' a batch as a purchase does.
                cmd = New OleDbCommand("select * from stockentry where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value & "")
                reader = cmd.ExecuteReader
                If reader.HasRows Then
                    reader.Close()
                    cmd = New OleDbCommand("update stockentry set totalstock=totalstock + ? where productname=? and batchno=?", cnt)
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(i).Cells(3).Value & ""))
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value & "")
                Else
                    reader.Close()
                    cmd = New OleDbCommand("insert into stockentry values(?,0,?,?,0,0,?,?,?,?,'0',0,'0',?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value & "")
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value & "")
                    cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                    For Each c In {2, 2, 2, 2, 3, 5}
                        cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(i).Cells(c).Value & ""))
                    Next
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value & "")
                    For Each c In {12, 12, 12}
                        cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(i).Cells(c).Value & ""))
                    Next
                End If
                cmd.ExecuteNonQuery()
            Next
            MsgBox("<---- Success ---->")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' Takes the stored lines of the bill in txtinvnoauoto out of stock and deletes the bill.
    Sub purvegdelete()
        Try
            cmd = New OleDbCommand("select productname,batchno,qty from purchasegreenveg where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(txtinvnoauoto.Text))
            Dim lines As New List(Of Object())
            reader = cmd.ExecuteReader
            While reader.Read
                lines.Add(New Object() {reader(0), reader(1), reader(2)})
            End While
            reader.Close()
            For Each r In lines
                cmd = New OleDbCommand("update stockentry set totalstock=totalstock - ? where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(r(2) & ""))
                cmd.Parameters.AddWithValue("?", r(0) & "")
                cmd.Parameters.AddWithValue("?", r(1) & "")
                cmd.ExecuteNonQuery()
            Next
            cmd = New OleDbCommand("delete from purchasegreenveg where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(txtinvnoauoto.Text))
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("delete from purgreenveg where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(txtinvnoauoto.Text))
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
