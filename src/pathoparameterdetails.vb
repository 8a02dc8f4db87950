Imports System.Data.OleDb
''' <summary>
''' A test's parameters and ranges: the testnamedetail rows of the test whose id testname puts in
''' lbltestidno (its Buttons 11 and 12), each saved also as the test's testnameerp row. The result
''' screens read them by position, ordered by ascno: parameter, normal range, test id, lower,
''' upper, unit, order, print name, method; sample entry books a single parameter at the rate in
''' remarks2.
''' </summary>
Public Class pathoparameterdetails

    Private Sub pathoparameterdetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        parameterclear()
    End Sub

    Private Sub lbltestidno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbltestidno.TextChanged
        If Me.Visible Then parameterclear()
    End Sub

    Sub parameterclear()
        TextBox12.Text = ""
        txtnormalvalue.Text = ""
        txtlowervalue.Text = "0"
        txtuppervalue.Text = "0"
        txtunit.Text = ""
        txtparameter2print.Text = ""
        txtremarks.Text = ""
        txtremarks2.Text = "0"
        Try
            DataGridView1parameter.Rows.Clear()
            cmd = New OleDbCommand("select parameter,normalvalue,unit,ascno from testnamedetail where testid=? order by ascno asc", cnt)
            cmd.Parameters.AddWithValue("?", Val(lbltestidno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1parameter.Rows.Add(reader(0), reader(1), reader(2), reader(3))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        txtascno.Text = DataGridView1parameter.Rows.Count + 1
        TextBox12.Select()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Val(lbltestidno.Text) = 0 Or TextBox12.Text = "" Then
            MsgBox("< Please Select Test And Enter Parameter >")
            TextBox12.Select()
            Exit Sub
        End If
        If txtparameter2print.Text = "" Then txtparameter2print.Text = TextBox12.Text
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                Dim testname As String = ""
                cmd = New OleDbCommand("select testname from testname where testid=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(lbltestidno.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    testname = reader(0) & ""
                End While
                reader.Close()
                cmd = New OleDbCommand("insert into testnamedetail (parameter,normalvalue,testid,lowervalue,uppervalue,unit,ascno,parameter2print,remarks,remarks2,savepametertestname) values (?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", TextBox12.Text)
                cmd.Parameters.AddWithValue("?", txtnormalvalue.Text)
                cmd.Parameters.AddWithValue("?", Val(lbltestidno.Text))
                cmd.Parameters.AddWithValue("?", txtlowervalue.Text)
                cmd.Parameters.AddWithValue("?", txtuppervalue.Text)
                cmd.Parameters.AddWithValue("?", txtunit.Text)
                cmd.Parameters.AddWithValue("?", Val(txtascno.Text))
                cmd.Parameters.AddWithValue("?", txtparameter2print.Text)
                cmd.Parameters.AddWithValue("?", txtremarks.Text)
                cmd.Parameters.AddWithValue("?", txtremarks2.Text)
                cmd.Parameters.AddWithValue("?", testname)
                cmd.ExecuteNonQuery()
                ' The ERP screens read the same parameter from testnameerp, under the test's name,
                ' with the normal range and limits for each sex and age group.
                cmd = New OleDbCommand("insert into testnameerp (id,ascno,testgroupname,testname,unitname,defultvalue,malevalue,malelower,maleupper,femalevalue,femalelower,femaleupper,malechaildvalue,malechildlower,malechildupper,femalechildvalue,femalechildlower,femalechildupper,remarks1,remarks2,testmethod) values (?,?,?,?,?,'',?,?,?,?,?,?,?,?,?,?,?,?,'','',?)", cnt)
                cmd.Parameters.AddWithValue("?", Val(lbltestidno.Text))
                cmd.Parameters.AddWithValue("?", Val(txtascno.Text))
                cmd.Parameters.AddWithValue("?", testname)
                cmd.Parameters.AddWithValue("?", TextBox12.Text)
                cmd.Parameters.AddWithValue("?", txtunit.Text)
                For g As Integer = 1 To 4
                    cmd.Parameters.AddWithValue("?", txtnormalvalue.Text)
                    cmd.Parameters.AddWithValue("?", txtlowervalue.Text)
                    cmd.Parameters.AddWithValue("?", txtuppervalue.Text)
                Next
                cmd.Parameters.AddWithValue("?", txtremarks.Text)
                cmd.ExecuteNonQuery()
                parameterclear()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
