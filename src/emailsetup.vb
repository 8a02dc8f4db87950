Imports System.Data.OleDb
Public Class emailsetup
    ' The mail account that printshow and the reports send from and to: the one emailsetup row.

    Private Sub emailsetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmd = New OleDbCommand("select owneremailid,emailidpassword from emailsetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                txtowneremailid.Text = reader(0) & ""
                txtemailidpassword.Text = reader(1) & ""
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            cmd = New OleDbCommand("delete from emailsetup", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("insert into emailsetup (owneremailid,emailidpassword) values(?,?)", cnt)
            cmd.Parameters.AddWithValue("@owneremailid", txtowneremailid.Text)
            cmd.Parameters.AddWithValue("@emailidpassword", txtemailidpassword.Text)
            cmd.ExecuteNonQuery()
            MsgBox("<---- Success ---->")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
