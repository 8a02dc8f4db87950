' Two routines fill a stored text template with values from this form and send it as a message by
' requesting a URL built from apistr, then read the reply. Each routine first reads a blocksms row
' to decide whether sending is on, then reads the template and template id from smssetting. Both
' use the shared connection command and reader and close the reader before each new query. A key
' handler moves focus on Enter, and the remaining handlers have empty bodies.
Imports System.IO
Imports System.Data.DataSet
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports Excel = Microsoft.Office.Interop.Excel
Partial Public Class registrationoldnouse
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Sends the registration message, using blocksms type 'reg' and smssetting id 'reg'.
    ''' </summary>
    Public Sub smsregistration()
        ' Closes the shared reader left open by an earlier query, because an OleDb connection
        ' cannot run a new ExecuteReader while another reader is open.
        connection.reader.Close()
        Dim str As String
        Dim reader2 As System.IO.StreamReader
        Dim myhttp As System.Net.HttpWebResponse
        Dim m As String
        Dim str3 As String
        Dim result As String
        Dim mob As String = ""
        str3 = ""
        str = str3
        Dim sl As Integer
        connection.cmd = New OleDbCommand("select id from blocksms where type='reg'", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        ' If several rows match, the last id read wins. With no rows, sl stays 0 and no message is
        ' sent.
        While connection.reader.Read
            sl = connection.reader(0)
        End While
        connection.reader.Close()
        Dim tempid As String = ""
        connection.cmd = New OleDbCommand("select sms,tempid from smssetting where id='reg'", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        ' If no setting row exists, both the template and tempid stay empty.
        While connection.reader.Read
            str3 = connection.reader(0)
            tempid = connection.reader(1)
        End While
        connection.reader.Close()
        ' Each Replace changes every occurrence of its placeholder. For example, "Reg [regno] paid
        ' [tot]" with 1001 and 500 becomes "Reg 1001 paid 500".
        If str3.Contains("[regno]") Then
            str3 = str3.Replace("[regno]", txtregno.Text)
        End If
        If str3.Contains("[tot]") Then
            str3 = str3.Replace("[tot]", txtpaidfee.Text)
        End If
        If str3.Contains("[user]") Then
            str3 = str3.Replace("[user]", homepage.Label2user.Text)
        End If
        If str3.Contains("[pname]") Then
            str3 = str3.Replace("[pname]", txtname.Text)
        End If
        If str3.Contains("[dt]") Then
            str3 = str3.Replace("[dt]", DATETIMEPIKERreg.Text)
        End If
        If str3.Contains("[rem]") Then
            str3 = str3.Replace("[rem]", txtremarks.Text)
        End If
        If str3.Contains("[padd]") Then
            str3 = str3.Replace("[padd]", txtaddress1.Text)
        End If

        ' Count on a String counts its characters. Any length other than 10 leaves mob empty,
        ' which skips the send below.
        If txtmob1.Text.Count = 10 Then
            mob = txtmob1.Text
        End If


        str = apistr

        If sl = 1 Then
            Dim str2() As String
            If mob.Count = 10 Then
                m = apistr
                ' The literal text "tempid" in apistr is replaced by the template id. The Split
                ' needs at least two '*' marks: "a*b*c" gives the URL "a" + mob + "b" + encoded
                ' message + "c".
                m = apistr.Replace("tempid", tempid)
                str2 = m.Split("*")
                ' EscapeDataString percent-encodes the message so spaces and symbols survive in
                ' the URL; for example, a space becomes %20.
                str = str2(0) & mob & str2(1) & System.Uri.EscapeDataString(str3) & str2(2)

                request = System.Net.WebRequest.Create(str)


                ' GetResponse sends the request and blocks until the reply arrives. An error
                ' status raises a WebException, which is not caught here.
                myhttp = request.GetResponse()
                Dim stream As System.IO.Stream = myhttp.GetResponseStream

                ' The reply body is decoded as UTF-8 and read to the end before the reader and
                ' stream are closed.
                Dim encode As System.Text.Encoding = System.Text.Encoding.GetEncoding("utf-8")
                reader2 = New System.IO.StreamReader(stream, encode)
                result = reader2.ReadToEnd
                reader2.Close()
                stream.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same steps as smsregistration, but uses blocksms type 'rec' and smssetting id
    ''' 'receipt'.
    ''' </summary>
    Public Sub smsreceiptsetup()
        connection.reader.Close()
        Dim str As String
        Dim reader2 As System.IO.StreamReader
        Dim myhttp As System.Net.HttpWebResponse
        Dim m As String
        Dim str3 As String
        Dim result As String
        Dim mob As String = ""
        str3 = ""
        str = str3
        Dim sl As Integer
        connection.cmd = New OleDbCommand("select id from blocksms where type='rec'", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read
            sl = connection.reader(0)
        End While
        connection.reader.Close()
        Dim tempid As String = ""
        connection.cmd = New OleDbCommand("select sms,tempid from smssetting where id='receipt'", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read
            str3 = connection.reader(0)
            tempid = connection.reader(1)
        End While
        connection.reader.Close()
        If str3.Contains("[regno]") Then
            str3 = str3.Replace("[regno]", txtregno.Text)
        End If
        If str3.Contains("[tot]") Then
            str3 = str3.Replace("[tot]", txtpaidfee.Text)
        End If
        If str3.Contains("[user]") Then
            str3 = str3.Replace("[user]", homepage.Label2user.Text)
        End If
        If str3.Contains("[pname]") Then
            str3 = str3.Replace("[pname]", txtname.Text)
        End If
        If str3.Contains("[dt]") Then
            str3 = str3.Replace("[dt]", DATETIMEPIKERreg.Text)
        End If
        If str3.Contains("[rem]") Then
            str3 = str3.Replace("[rem]", txtremarks.Text)
        End If
        If str3.Contains("[padd]") Then
            str3 = str3.Replace("[padd]", txtaddress1.Text)
        End If

        If txtmob1.Text.Count = 10 Then
            mob = txtmob1.Text
        End If

        str = apistr

        If sl = 1 Then
            Dim str2() As String
            If mob.Count = 10 Then
                m = apistr
                m = apistr.Replace("tempid", tempid)
                str2 = m.Split("*")
                str = str2(0) & mob & str2(1) & System.Uri.EscapeDataString(str3) & str2(2)

                request = System.Net.WebRequest.Create(str)


                myhttp = request.GetResponse()
                Dim stream As System.IO.Stream = myhttp.GetResponseStream

                Dim encode As System.Text.Encoding = System.Text.Encoding.GetEncoding("utf-8")
                reader2 = New System.IO.StreamReader(stream, encode)
                result = reader2.ReadToEnd
                reader2.Close()
                stream.Close()
            End If
            mob = 0
        End If
    End Sub

    ''' <summary>
    ''' Enter on Button1 is turned into a Tab keystroke, so focus moves to the next control in tab
    ''' order.
    ''' </summary>
    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Without a Handles clause, this declaration does not attach the method to any event, and its
    ''' body is empty.
    ''' </summary>
    Private Sub Chkregistration_CheckedChanged(sender As Object, e As EventArgs)


    End Sub

    Private Sub cmbsearchregnoedit_KeyDown(sender As Object, e As KeyEventArgs)

    End Sub

    Private Sub cmbsearchregnoedit_KeyPress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub cmbsearchregno_SelectedIndexChanged(sender As Object, e As EventArgs)



    End Sub
End Class
