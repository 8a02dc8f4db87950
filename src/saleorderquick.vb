Imports System.Data.OleDb
''' <summary>
''' Quick sale order: the product lists hand it the party name.
''' It saves its lines into saleorderquick, the
''' table the sale order list (saleorderupdate) reads: one row per item with the customer's name,
''' mobile and address, the delivery date and remarks.
''' </summary>
Public Class saleorderquick

    ' Enter on the quantity adds the item line (item, supplier, quantity).
    Private Sub txtorderqty_KeyDown(sender As Object, e As KeyEventArgs) Handles txtorderqty.KeyDown
        If e.KeyCode = Keys.Enter And txtitemname.Text <> "" Then
            DataGridView1.Rows.Add(txtitemname.Text, txtsuppliername.Text, txtorderqty.Text)
            txtitemname.Text = ""
            txtsuppliername.Text = ""
            txtorderqty.Text = ""
            txtitemname.Select()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If txtname.Text = "" Or DataGridView1.Rows.Count = 0 Then
            MsgBox("<--- Please Fill Customer Name And Item --->")
            Exit Sub
        End If
        Try
            Dim entryno As Integer = 1
            cmd = New OleDbCommand("select max(entryno)+1 from saleorderquick", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If Not IsDBNull(reader(0)) Then entryno = reader(0)
            End While
            reader.Close()
            For Each row As DataGridViewRow In DataGridView1.Rows
                cmd = New OleDbCommand("insert into saleorderquick values(?,?,?,?,?,?,?,?,?,?)", cnt)
                For Each v As Object In {entryno, Today, "" & row.Cells(0).Value, "" & row.Cells(1).Value, "" & row.Cells(2).Value, txtmobno.Text, txtname.Text, txtaddress1.Text, DateTimePicker1.Value.Date, txtremarks.Text}
                    cmd.Parameters.AddWithValue("?", v)
                Next
                cmd.ExecuteNonQuery()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        MsgBox("<---- Success ---->")
        DataGridView1.Rows.Clear()
    End Sub
End Class
