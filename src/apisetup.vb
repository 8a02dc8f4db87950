' Loads two stored API strings from the api table into text boxes, saves edited values back, and
' sends a "Success Setup" text message by calling a URL built from the first string. Database
' objects and the active API strings are shared through the connection module (cnt, cmd, reader,
' apistr, apistr1). Saving updates those shared strings before sending, so the send uses the
' values just entered. Pressing Enter in the mobile number box sends the same message.
Imports System.IO

Public Class apisetup
    Dim inc As Integer = 0
    Dim request As System.Net.WebRequest
    Private Sub PictureBox7_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()

    End Sub

    Private Sub admission_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        Me.KeyPreview = True
    End Sub

    Private Sub admission_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Hide()
        Try

            ' Every row is read, so the boxes end up holding the last row's values; an empty table
            ' leaves them unchanged.
            connection.cmd = New OleDb.OleDbCommand("select api1,api2 from api", connection.cnt)

            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read = True
                txtapi.Text = connection.reader.Item(0)
                txtapi2.Text = connection.reader.Item(1)
            End While
            connection.reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Deleting before inserting keeps the table at a single row, with the third column
            ' fixed to a literal.
            connection.cmd = New OleDb.OleDbCommand("delete from api", connection.cnt)
            connection.cmd.ExecuteNonQuery()

            connection.cmd = New OleDb.OleDbCommand("insert into api values(?,?,'lanvinia' )", connection.cnt)
            ' OleDb binds ? placeholders by position, so these parameters must stay in column
            ' order; their names play no part.
            connection.cmd.Parameters.AddWithValue("@api1", txtapi.Text)
            connection.cmd.Parameters.AddWithValue("@api2", txtapi2.Text)
            connection.cmd.ExecuteNonQuery()
            connection.apistr = txtapi.Text
            connection.apistr1 = txtapi2.Text
            smssuccesssetup()
            MsgBox("Api set successfully-Please Re-start Software", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtotp_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmobileno.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                smssuccesssetup()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Public Sub smssuccesssetup()
        Dim HttpWebResponse As System.Net.HttpWebResponse
        Dim WebReader As System.IO.StreamReader
        Dim mobileno As String = ""
        Dim message As String = ""
        Dim mesg As String
        mesg = message
        message = "Success Setup"
        Dim urlstr As String
        ' Only an entry of exactly ten characters is used; anything else leaves mobileno empty and
        ' no request is sent.
        If txtmobileno.Text.Count = 10 Then
            mobileno = txtmobileno.Text
        End If
        If mobileno.Count = 10 Then
            ' apistr is split on "*" into three pieces with the number and message placed between
            ' them, e.g. "A*B*C" with 9876543210 gives "A9876543210BSuccess SetupC". Fewer than
            ' two asterisks throws IndexOutOfRangeException, which the callers show in a message
            ' box.
            urlstr = connection.apistr.Split("*")(0) & mobileno & connection.apistr.Split("*")(1) & message & connection.apistr.Split("*")(2)

            request = Net.WebRequest.Create(urlstr)
            ' GetResponse throws a WebException for error status codes, so a failed send also ends
            ' up in the callers' message box.
            HttpWebResponse = CType(request.GetResponse, Net.HttpWebResponse)
            Dim ResponseStream As IO.Stream = HttpWebResponse.GetResponseStream
            Dim Encoding As System.Text.Encoding = System.Text.Encoding.GetEncoding("utf-8")
            WebReader = New System.IO.StreamReader(ResponseStream, Encoding)
            Dim strres As String = WebReader.ReadToEnd()
            WebReader.Close()
            ResponseStream.Close()


        End If
        mobileno = 0
        txtmobileno.Show()
    End Sub
    Private Sub txtotp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobileno.TextChanged

    End Sub

    Private Sub txtapi_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtapi.KeyDown
        ' F3 in the API box reveals TextBox1, which is hidden on load.
        If e.KeyCode = Keys.F3 Then
            TextBox1.Show()
        End If
    End Sub

    Private Sub txtapi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtapi.TextChanged

    End Sub
End Class
