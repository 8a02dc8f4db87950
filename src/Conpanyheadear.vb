Imports System.Data.OleDb
Public Class Conpanyheadear
    ' The company header: the one companyinfo row whose name, addresses and numbers the login,
    ' the dashboards and the printed reports read. The validity dates (todate, fromdate) are not
    ' written here.
    Function boxes() As TextBox()
        Return {txtcompanyname, txtaddress1, txtaddress2, txtmobileno, txtemailid, txtwebsite, txtregno, txtcityname, txtstatename, txtpersonname, txtupiidno, txtpayername, txtcompanygstno, txtcompanydlno, txtcompanyfssaino}
    End Function

    Private Sub Conpanyheadear_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmd = New OleDbCommand("select companyname,address1,address2,mobileno,emailid,website,regno,cityname,statename,personname,upiidno,payername,companygstno,companydlno,companyfssaino from companyinfo", cnt)
            reader = cmd.ExecuteReader
            Dim b() As TextBox = boxes()
            While reader.Read
                For i = 0 To b.Length - 1
                    b(i).Text = reader(i) & ""
                Next
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' Inserts the company row when there is none, and updates it otherwise.
    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            cmd = New OleDbCommand("select companyname from companyinfo", cnt)
            reader = cmd.ExecuteReader
            Dim found As Boolean = reader.HasRows
            reader.Close()
            If found Then
                cmd = New OleDbCommand("update companyinfo set companyname=?,address1=?,address2=?,mobileno=?,emailid=?,website=?,regno=?,cityname=?,statename=?,personname=?,upiidno=?,payername=?,companygstno=?,companydlno=?,companyfssaino=?", cnt)
            Else
                cmd = New OleDbCommand("insert into companyinfo (companyname,address1,address2,mobileno,emailid,website,regno,cityname,statename,personname,upiidno,payername,companygstno,companydlno,companyfssaino,pcname,ipinfo,totalactiveno) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'pc','ipinfo',0)", cnt)
            End If
            For Each b In boxes()
                cmd.Parameters.AddWithValue("?", b.Text)
            Next
            cmd.ExecuteNonQuery()
            MsgBox("<---- Success ---->")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub Conpanyheadear_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
End Class
