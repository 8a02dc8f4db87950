' Fills the purchase grid with stock-entry rows whose stock is negative, under the name
' "Brk/shortage", and drops the sno column from two purchase tables.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Partial Public Class purchasevegetable
    Inherits System.Windows.Forms.Form

    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Try

            txtname.Text = "Brk/shortage"


            ' Clearing first means repeated clicks replace the listed rows rather than append to
            ' them.
            DataGridView1.Rows.Clear()


            ' The LIKE pattern matches any totalstock containing a minus sign, so "-5" is listed
            ' and "5" is not.
            cmd = New OleDbCommand("select productname,batchno,0,totalstock from stockentry where totalstock like '%-%'", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' Each row takes the four query values, eight zeros, then the mid rate and amount.
                DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), 0, 0, 0, 0, 0, 0, 0, 0, Val(txtnetpurratemid.Text), txtamountmid.Text)

            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        Try
            cmd = New OleDbCommand("alter table purchasegreenveg drop column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' A separate Try lets the second drop run even when the first raises an error.
        Try
            cmd = New OleDbCommand("alter table purgreenveg drop column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        MsgBox("<- Success ->")

    End Sub

End Class
