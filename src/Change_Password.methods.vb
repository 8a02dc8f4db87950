Imports System.Data.OleDb
Partial Public Class Change_Password

    ' The users of the login table, for the boxes that pick a user.
    Private Sub Change_Password_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmd = New OleDbCommand("select username,password,type from login", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbcurrentuser.Items.Add(reader(0))
                CMBusernameDELETE.Items.Add(reader(0))
                ComboBox2.Items.Add(reader(0))
                ComboBox4.Items.Add(reader(0))
                DataGridView1.Rows.Add(reader(0), reader(1), reader(2) & "", "Add User Lock")
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' True when the login table holds this user with this password.
    Function userfound(ByVal username As String, ByVal password As String) As Boolean
        cmd = New OleDbCommand("select * from login where username=? and password=?", cnt)
        cmd.Parameters.AddWithValue("@username", username)
        cmd.Parameters.AddWithValue("@password", password)
        reader = cmd.ExecuteReader
        userfound = reader.HasRows
        reader.Close()
    End Function

    ' A user's userlock row, every right as the setup step starts it (userlocksetting in updatesoftware).
    Sub userlockrow(ByVal username As String, ByVal password As String, ByVal usertype As String)
        cmd = New OleDbCommand("insert into userlock (username,userpassword,usertype,regn,regu,regd,moneyn,moneyu,moneyd,regreceivefeeamt,dischargeentry,dischargeupdate,dischargedel,testnamenew,testnameupdate,testnamedel,samplenew,sampleupdate,sampledel,ipdnew,ipdupdate,ipddel,entrydatelock,testentry,testupdate,testdelete,feeentry,feeupdate,feedelete,diagnosisentry,diagnosisupdate,diagnosisdel,usercontrol,regdatelock,hospitalinmedicinelock,saledelmed,purdelmed,receiptdelmed,voucherdelmed,saleupdatemed,purupdatemed,recupdatemed,vouupdatemed,dailycollectionhos,openinglock,lockdatesamplevourec,voun,vouu,voud,opticalbillupdate,opticalbilldelete,hosnamechangeold,sampleratelock) values(?,?,?,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,0,1,0,0,0,0,0,0,0,0,0)", cnt)
        cmd.Parameters.AddWithValue("@username", username)
        cmd.Parameters.AddWithValue("@userpassword", password)
        cmd.Parameters.AddWithValue("@usertype", usertype)
        cmd.ExecuteNonQuery()
    End Sub

    ' A new user: its login row and its userlock row.
    Sub newuser(ByVal username As String, ByVal password As String, ByVal type As String, ByVal usertype As String)
        Try
            cmd = New OleDbCommand("select * from login where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", username)
            reader = cmd.ExecuteReader
            If reader.HasRows Then
                reader.Close()
                MsgBox("<-- User Name Already Exists -->")
                Return
            End If
            reader.Close()
            cmd = New OleDbCommand("insert into login (username,[password],[type]) values(?,?,?)", cnt)
            cmd.Parameters.AddWithValue("@username", username)
            cmd.Parameters.AddWithValue("@password", password)
            cmd.Parameters.AddWithValue("@type", type)
            cmd.ExecuteNonQuery()
            userlockrow(username, password, usertype)
            cmbcurrentuser.Items.Add(username)
            CMBusernameDELETE.Items.Add(username)
            ComboBox2.Items.Add(username)
            ComboBox4.Items.Add(username)
            MsgBox("<---- Success ---->")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' Change Password: the old password must match, and the new one be entered twice alike.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If userfound(cmbcurrentuser.Text, txtcurrentpass.Text) = False Then
                MsgBox("User Id or Password is incorrect")
                Return
            End If
            If txtnewpass.Text <> txtreenterpass.Text Then
                MsgBox("<-- New Password And Re-Enter Password Not Match -->")
                Return
            End If
            cmd = New OleDbCommand("update login set [password]=? where username=?", cnt)
            cmd.Parameters.AddWithValue("@password", txtnewpass.Text)
            cmd.Parameters.AddWithValue("@username", cmbcurrentuser.Text)
            cmd.ExecuteNonQuery()
            MsgBox("<---- Password Changed ---->")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' User Name Delete: the user's login row and its userlock row.
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            If userfound(CMBusernameDELETE.Text, TXTCURRENTPASSDELETE.Text) = False Then
                MsgBox("User Id or Password is incorrect")
                Return
            End If
            If MsgBox("DO YOU WANT TO DELETE : " & CMBusernameDELETE.Text, MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                cmd = New OleDbCommand("delete from login where username=?", cnt)
                cmd.Parameters.AddWithValue("@username", CMBusernameDELETE.Text)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete from userlock where username=?", cnt)
                cmd.Parameters.AddWithValue("@username", CMBusernameDELETE.Text)
                cmd.ExecuteNonQuery()
                MsgBox("<---- Success ---->")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' Create User Name & Password.
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        newuser(txtnewuser.Text, txtnewpassword.Text, cmbtype.Text, "user")
    End Sub

    ' Create Admin Name & Password.
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        newuser(txtadminname.Text, txtadminpassword.Text, cmbadminsoftwaretype.Text, "admin")
    End Sub

    ' User Setting: saves the ticked rights of the user in ComboBox2, making its userlock row
    ' first where it has none.
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Try
            cmd = New OleDbCommand("select * from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", ComboBox2.Text)
            reader = cmd.ExecuteReader
            Dim found As Boolean = reader.HasRows
            reader.Close()
            If found = False Then
                userlockrow(ComboBox2.Text, txtuserpass.Text, "user")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return
        End Try
        userlocksetting()
        MsgBox("<---- Success ---->")
    End Sub

    ' User Lock Update: the grid's button gives a user its userlock row where it has none.
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If e.RowIndex < 0 Or e.ColumnIndex <> 3 Then Return
        Try
            Dim username As String = DataGridView1.Rows(e.RowIndex).Cells(0).Value
            cmd = New OleDbCommand("select * from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", username)
            reader = cmd.ExecuteReader
            Dim found As Boolean = reader.HasRows
            reader.Close()
            If found = False Then
                userlockrow(username, DataGridView1.Rows(e.RowIndex).Cells(1).Value & "", "user")
            End If
            MsgBox("<---- Success ---->")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' User Lock Update: saves the passwords and types edited in the grid.
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Try
            For i = 0 To DataGridView1.Rows.Count - 1
                cmd = New OleDbCommand("update login set [password]=?,[type]=? where username=?", cnt)
                cmd.Parameters.AddWithValue("@password", DataGridView1.Rows(i).Cells(1).Value & "")
                cmd.Parameters.AddWithValue("@type", DataGridView1.Rows(i).Cells(2).Value & "")
                cmd.Parameters.AddWithValue("@username", DataGridView1.Rows(i).Cells(0).Value & "")
                cmd.ExecuteNonQuery()
            Next
            MsgBox("<---- Success ---->")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' Password And Version: the ticked box fills in the login form's user and password at start
    ' (salessetup.passwordenebal, which login reads).
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Try
            cmd = New OleDbCommand("update salessetup set passwordenebal=?", cnt)
            cmd.Parameters.AddWithValue("@passwordenebal", If(chkloginpassword.Checked, 1, 0))
            cmd.ExecuteNonQuery()
            MsgBox("<---- Success ---->")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' The rights boxes of the User Setting tab by the userlock column that userlocksetting saves
    ' each one into (a ticked box is a locked right, 1).
    Function rights() As Dictionary(Of String, CheckBox)
        rights = New Dictionary(Of String, CheckBox) From {{"regn", chkregentry}, {"regu", chkregupdate}, {"regd", chkregdelete}, {"moneyn", chkmoneyent}, {"moneyu", chkmoneyupdate}, {"moneyd", chkmoneydel}, {"regreceivefeeamt", chkfeereceiveamt}, {"dischargeentry", ckhdischargeentry}, {"dischargeupdate", chkdischargeupdate}, {"dischargedel", chkdischargedelete}, {"testnamenew", chktestnameentry}, {"testnameupdate", chktestupdate}, {"testnamedel", chktestdelete}, {"samplenew", chksampleentry}, {"sampleupdate", chksampleupdate}, {"sampledel", chksampledelete}, {"ipdnew", chkipdentry}, {"ipdupdate", chkipdupdate}, {"ipddel", chkipddelete}, {"feeentry", chkfeeentry}, {"feeupdate", chkfeeupdate}, {"feedelete", chkfeedel}, {"diagnosisentry", chkdiaentry}, {"diagnosisupdate", chkdiaupdate}, {"diagnosisdel", chkdiadel}, {"regdatelock", chkreddatelock}, {"hospitalinmedicinelock", chkmedicinehospital}, {"entrydatelock", chksaledatelock}, {"saledelmed", CheckBox2}, {"saleupdatemed", chksaleupdatemed}, {"purdelmed", CheckBox3}, {"purupdatemed", chkpurupdatemed}, {"receiptdelmed", CheckBox4}, {"recupdatemed", chkreceiptupdatemed}, {"voucherdelmed", CheckBox5}, {"vouupdatemed", chkvoucherupdatemed}, {"dailycollectionhos", chkdailycollection}, {"openinglock", chkopeninglock}, {"lockdatesamplevourec", chkalldatelock}, {"opticalbillupdate", chkopticalupdate}, {"opticalbilldelete", chkopticaldel}, {"hosnamechangeold", chkoldpatientname}}
    End Function

    ' Show: the admin picked in "Select admin" with its password (a user made as "user" is no
    ' admin); then the rights saved for the user in "Select User" are shown ticked, and the user's
    ' software type beside "Software Type:".
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Try
            If userfound(ComboBox4.Text, TextBox4.Text) = False Then
                MsgBox("User Id or Password is incorrect")
                Return
            End If
            cmd = New OleDbCommand("select usertype from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", ComboBox4.Text)
            reader = cmd.ExecuteReader
            Dim usertype As String = ""
            While reader.Read
                usertype = reader(0) & ""
            End While
            reader.Close()
            If usertype = "user" Then
                MsgBox("<-- Sorry Please Contact Admin -->")
                Return
            End If
            cmd = New OleDbCommand("select type from login where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", ComboBox2.Text)
            reader = cmd.ExecuteReader
            Label15.Text = "--"
            While reader.Read
                Label15.Text = reader(0) & ""
            End While
            reader.Close()
            Dim boxes = rights()
            cmd = New OleDbCommand("select " & String.Join(",", boxes.Keys) & " from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", ComboBox2.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                For Each rightbox In boxes
                    rightbox.Value.Checked = Val(reader(rightbox.Key) & "") = 1
                Next
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' Lock One Time: every right of the user in "Select User" locked at once, saved as User
    ' Setting's Save saves them.
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        For Each rightbox In rights().Values
            rightbox.Checked = True
        Next
        Button8_Click(sender, e)
    End Sub

    ' Enter in the admin box moves on, as in the user box.
    Private Sub ComboBox4_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox4.KeyDown
        If e.KeyCode = Keys.Return Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click, Button4.Click, Button5.Click, Button7.Click, Button9.Click, Button12.Click, Button17.Click
        Me.Close()
    End Sub
End Class
