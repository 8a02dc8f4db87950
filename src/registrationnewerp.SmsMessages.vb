' Sends an SMS after a registration or a receipt by calling an HTTP gateway whose URL template is
' held in connection.apistr. Each method closes the shared connection.reader, then reuses
' connection.cmd and connection.reader to read a send flag from blocksms and a message template
' with its template id from smssetting. It fills bracketed placeholders from the form's fields and
' sends only when the flag is 1 and the mobile field has exactly 10 characters. The two methods
' differ only in the database rows they read.
Imports System.Net

Imports System.IO

Partial Public Class registrationnewerp
    Inherits System.Windows.Forms.Form

    Sub smsregistration()

        connection.reader.Close()
        Dim response As HttpWebResponse
        Dim reader As StreamReader
        Dim Address As String
        Dim data As Stream
        Dim encode As System.Text.Encoding
        Dim mobile As String = ""
        Dim msg As String = ""
        Dim blockvar1 As String
        Dim blockvar As String = ""
        Dim blockid As Integer
        Dim tempid As String

        ' When several rows match, the last one read wins; when none match, blockid stays 0 and no
        ' SMS is sent.
        connection.cmd = New OleDb.OleDbCommand("select id from blocksms where type='reg'", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While (connection.reader.Read)
            blockid = connection.reader(0)
        End While
        connection.reader.Close()

        tempid = ""
        ' When no row matches, msg stays empty, so no placeholder is found and tempid is still
        ' empty.
        connection.cmd = New OleDb.OleDbCommand("select sms,tempid from smssetting where id='reg'", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader()
        While (connection.reader.Read)
            msg = connection.reader(0)
            tempid = connection.reader(1)
        End While
        connection.reader.Close()

        ' Replace swaps every occurrence, so "Reg [regno] paid [tot]" with regno 105 and fee 500
        ' becomes "Reg 105 paid 500".
        If msg.Contains("[regno]") Then
            msg = msg.Replace("[regno]", txtregno.Text)
        End If

        If msg.Contains("[tot]") Then
            msg = msg.Replace("[tot]", txtpaidfee.Text)
        End If

        If msg.Contains("[user]") Then
            msg = msg.Replace("[user]", homepage.Label2user.Text)
        End If
        If msg.Contains("[pname]") Then
            msg = msg.Replace("[pname]", txtname.Text)
        End If
        If msg.Contains("[dt]") Then
            msg = msg.Replace("[dt]", DATETIMEPIKERreg.Text)
        End If
        If msg.Contains("[rem]") Then
            msg = msg.Replace("[rem]", txtremarks.Text)
        End If
        If msg.Contains("[padd]") Then
            msg = msg.Replace("[padd]", txtaddress1.Text)
        End If

        ' Count on a string counts its characters, so an 11-character entry leaves mobile empty
        ' and the send below is skipped.
        If txtmob1.Text.Count = 10 Then
            mobile = txtmob1.Text
        End If

        blockvar1 = connection.apistr

        If blockid = 1 Then
            If mobile.Count = 10 Then


                blockvar = connection.apistr
                ' The literal text "tempid" in the template is replaced by the stored template id,
                ' and the template is then split on "*". It needs at least two asterisks: "a*b*c"
                ' gives the address a + mobile + b + escaped message + c, while fewer asterisks
                ' make strvariable(2) out of range.
                blockvar = connection.apistr.Replace("tempid", tempid)
                Dim strvariable As String() = blockvar.Split("*")
                Dim Address1 As String = strvariable(0) + mobile + strvariable(1) + System.Uri.EscapeDataString(msg) + strvariable(2)

                ' Any error from GetResponse goes up to the caller, because nothing here catches
                ' it. The gateway's reply is read to the end and then discarded.
                request = WebRequest.Create(Address1)
                response = request.GetResponse()
                data = response.GetResponseStream
                encode = System.Text.Encoding.GetEncoding("utf-8")
                reader = New StreamReader(data, encode)
                Dim str As String = reader.ReadToEnd()
                reader.Close()
                data.Close()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Follows the same steps as smsregistration, but reads the blocksms row of type 'rec' and the
    ''' smssetting row with id 'receipt'.
    ''' </summary>
    Sub smsreceiptsetup()

        connection.reader.Close()
        Dim response As HttpWebResponse
        Dim reader As StreamReader
        Dim Address As String
        Dim data As Stream
        Dim encode As System.Text.Encoding
        Dim mobile As String = ""
        Dim msg As String = ""
        Dim blockvar1 As String
        Dim blockvar As String = ""
        Dim blockid As Integer
        Dim tempid As String

        connection.cmd = New OleDb.OleDbCommand("select id from blocksms where type='rec'", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While (connection.reader.Read)
            blockid = connection.reader(0)
        End While
        connection.reader.Close()

        tempid = ""
        connection.cmd = New OleDb.OleDbCommand("select sms,tempid from smssetting where id='receipt'", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader()
        While (connection.reader.Read)
            msg = connection.reader(0)
            tempid = connection.reader(1)
        End While
        connection.reader.Close()

        If msg.Contains("[regno]") Then
            msg = msg.Replace("[regno]", txtregno.Text)
        End If

        If msg.Contains("[tot]") Then
            msg = msg.Replace("[tot]", txtpaidfee.Text)
        End If

        If msg.Contains("[user]") Then
            msg = msg.Replace("[user]", homepage.Label2user.Text)
        End If
        If msg.Contains("[pname]") Then
            msg = msg.Replace("[pname]", txtname.Text)
        End If
        If msg.Contains("[dt]") Then
            msg = msg.Replace("[dt]", DATETIMEPIKERreg.Text)
        End If
        If msg.Contains("[rem]") Then
            msg = msg.Replace("[rem]", txtremarks.Text)
        End If
        If msg.Contains("[padd]") Then
            msg = msg.Replace("[padd]", txtaddress1.Text)
        End If

        If txtmob1.Text.Count = 10 Then
            mobile = txtmob1.Text
        End If

        blockvar1 = connection.apistr

        If blockid = 1 Then
            If mobile.Count = 10 Then
                blockvar = connection.apistr
                blockvar = connection.apistr.Replace("tempid", tempid)
                ' The URL is built as in smsregistration: the mobile number goes after the first
                ' piece and the escaped message after the second.
                Dim strvariable As String() = blockvar.Split("*")
                Dim Address1 As String = strvariable(0) + mobile + strvariable(1) + System.Uri.EscapeDataString(msg) + strvariable(2)
                request = WebRequest.Create(Address1)
                response = request.GetResponse()
                data = response.GetResponseStream
                encode = System.Text.Encoding.GetEncoding("utf-8")
                reader = New StreamReader(data, encode)
                Dim str As String = reader.ReadToEnd()
                reader.Close()
                data.Close()
            End If


            mobile = 0
        End If
    End Sub

End Class
