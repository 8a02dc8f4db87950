Imports System.Data.OleDb
''' <summary>
''' Room and bed master: one roomname row per bed. The bed booking and bed transfer list the names,
''' take column 5 (netame) as the day's charge and column 7 (booked) as taken; the bed board on
''' homepage reads the beds by roomidno 1, 2, 3 .... roomnameupdate opens it with F3 for a new
''' bed and with F4 to edit one (Update and Delete shown, Save hidden).
''' </summary>
Public Class Roomname

    Private Sub Roomname_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btndeleteromm.Hide()
        btneditroom.Hide()
        cmbroomstatus.Items.Clear()
        cmbroomstatus.Items.Add("N")
        cmbroomstatus.Items.Add("Y")
        cmbroomstatus.Text = "N"
        Try
            cmbroomtype.Items.Clear()
            cmd = New OleDbCommand("select roomtypename from roomtype order by roomtypename asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbroomtype.Items.Add(reader(0))
            End While
            reader.Close()
            roomidnext()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        txtroomname.Select()
    End Sub

    ' The next bed takes the next roomidno, 1 on an empty table, so the bed board's buttons fill in order.
    Sub roomidnext()
        cmd = New OleDbCommand("select max(roomidno)+1 from roomname", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                txtroomidno.Text = 1
            Else
                txtroomidno.Text = reader(0)
            End If
        End While
        reader.Close()
    End Sub

    Private Sub txtrentamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrentamt.TextChanged
        txtnetamt.Text = Val(txtrentamt.Text)
    End Sub

    Private Sub btndoneroom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndoneroom.Click
        If txtroomname.Text = "" Then
            MsgBox("< Please Enter Room Name >")
            txtroomname.Select()
            Exit Sub
        End If
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDbCommand("insert into roomname (roomidno,roomname,roomtype,taxname,rentamt,netame,roomremarks,booked) values (?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtroomidno.Text))
                roomvalues()
                cmd.ExecuteNonQuery()
                txtroomname.Text = ""
                txtremarks.Text = ""
                roomidnext()
                txtroomname.Select()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ' The values after roomidno, in the order both the insert and the update give them.
    Sub roomvalues()
        cmd.Parameters.AddWithValue("?", txtroomname.Text)
        cmd.Parameters.AddWithValue("?", cmbroomtype.Text)
        cmd.Parameters.AddWithValue("?", cmbtaxname.Text)
        cmd.Parameters.AddWithValue("?", Val(txtrentamt.Text))
        cmd.Parameters.AddWithValue("?", Val(txtnetamt.Text))
        cmd.Parameters.AddWithValue("?", txtremarks.Text)
        cmd.Parameters.AddWithValue("?", If(cmbroomstatus.Text = "Y", 1, 0))
    End Sub

    Private Sub btneditroom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btneditroom.Click
        If MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDbCommand("update roomname set roomname=?,roomtype=?,taxname=?,rentamt=?,netame=?,roomremarks=?,booked=? where roomidno=?", cnt)
                roomvalues()
                cmd.Parameters.AddWithValue("?", Val(txtroomidno.Text))
                cmd.ExecuteNonQuery()
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub btndeleteromm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndeleteromm.Click
        If MsgBox("S U C C E S S - D E L E T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDbCommand("delete from roomname where roomidno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtroomidno.Text))
                cmd.ExecuteNonQuery()
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
